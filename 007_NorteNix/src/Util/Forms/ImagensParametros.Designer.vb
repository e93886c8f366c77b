Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImagensParametros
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

	Public WithEvents picImagemAssinaturaPresidenteJARIDETRAN As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaPresidenteDAER As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaPresidenteCALMETEC As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaPresidenteCETRAN As System.Windows.Forms.PictureBox
	Public WithEvents picImagemLogotipoPrefPoa As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaContabilistaRecEletAulas As PictureBox
	Public WithEvents picImagemAssinaturaPresidenteCALMETEC_FILOMENA As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaPresidenteCALMETEC_ANT As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoPretoBrancoPintado As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoColorida As System.Windows.Forms.PictureBox
	Public WithEvents picImagemLogotipoDenatran As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoColoridaANT As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoPretoBrancoPintadoANT As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoPretoBrancoVasado As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoPais As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoBorrado1 As System.Windows.Forms.PictureBox
	Public WithEvents picImagemBrasaoEstadoBorrado2 As System.Windows.Forms.PictureBox
	Public WithEvents picImagemLogotipoCalmetec As System.Windows.Forms.PictureBox
	Public WithEvents picImagemLogotipoBrasaoGIDHabEdital As System.Windows.Forms.PictureBox
	Public WithEvents picImagemAssinaturaContabilistaRecEletAulas_old As System.Windows.Forms.PictureBox
	Public WithEvents picImagemLogotipoCetran As System.Windows.Forms.PictureBox
	Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImagensParametros))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picImagemAssinaturaPresidenteJARIDETRAN = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaPresidenteDAER = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaPresidenteCALMETEC = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaPresidenteCETRAN = New System.Windows.Forms.PictureBox()
        Me.picImagemLogotipoPrefPoa = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaContabilistaRecEletAulas = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoPretoBrancoPintado = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoColorida = New System.Windows.Forms.PictureBox()
        Me.picImagemLogotipoDenatran = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoColoridaANT = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoPretoBrancoVasado = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoPais = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoBorrado1 = New System.Windows.Forms.PictureBox()
        Me.picImagemBrasaoEstadoBorrado2 = New System.Windows.Forms.PictureBox()
        Me.picImagemLogotipoCalmetec = New System.Windows.Forms.PictureBox()
        Me.picImagemLogotipoBrasaoGIDHabEdital = New System.Windows.Forms.PictureBox()
        Me.picImagemAssinaturaContabilistaRecEletAulas_old = New System.Windows.Forms.PictureBox()
        Me.picImagemLogotipoCetran = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picImagemAssinaturaPresidenteCALMETEC20112013 = New System.Windows.Forms.PictureBox()
        CType(Me.picImagemAssinaturaPresidenteJARIDETRAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteDAER, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteCETRAN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemLogotipoPrefPoa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaContabilistaRecEletAulas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC_ANT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoPintado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoColorida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemLogotipoDenatran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoColoridaANT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoPintadoANT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoVasado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoPais, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoBorrado1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemBrasaoEstadoBorrado2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemLogotipoCalmetec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemLogotipoBrasaoGIDHabEdital, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaContabilistaRecEletAulas_old, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemLogotipoCetran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC20112013, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picImagemAssinaturaPresidenteJARIDETRAN
        '
        Me.picImagemAssinaturaPresidenteJARIDETRAN.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteJARIDETRAN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteJARIDETRAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteJARIDETRAN.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteJARIDETRAN.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteJARIDETRAN.Location = New System.Drawing.Point(593, 11)
        Me.picImagemAssinaturaPresidenteJARIDETRAN.Name = "picImagemAssinaturaPresidenteJARIDETRAN"
        Me.picImagemAssinaturaPresidenteJARIDETRAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteJARIDETRAN.Size = New System.Drawing.Size(281, 83)
        Me.picImagemAssinaturaPresidenteJARIDETRAN.TabIndex = 21
        Me.picImagemAssinaturaPresidenteJARIDETRAN.TabStop = False
        '
        'picImagemAssinaturaPresidenteDAER
        '
        Me.picImagemAssinaturaPresidenteDAER.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteDAER.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteDAER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteDAER.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteDAER.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteDAER.Location = New System.Drawing.Point(408, 16)
        Me.picImagemAssinaturaPresidenteDAER.Name = "picImagemAssinaturaPresidenteDAER"
        Me.picImagemAssinaturaPresidenteDAER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteDAER.Size = New System.Drawing.Size(161, 51)
        Me.picImagemAssinaturaPresidenteDAER.TabIndex = 20
        Me.picImagemAssinaturaPresidenteDAER.TabStop = False
        '
        'picImagemAssinaturaPresidenteCALMETEC
        '
        Me.picImagemAssinaturaPresidenteCALMETEC.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteCALMETEC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteCALMETEC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteCALMETEC.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteCALMETEC.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteCALMETEC.Location = New System.Drawing.Point(304, 184)
        Me.picImagemAssinaturaPresidenteCALMETEC.Name = "picImagemAssinaturaPresidenteCALMETEC"
        Me.picImagemAssinaturaPresidenteCALMETEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteCALMETEC.Size = New System.Drawing.Size(281, 83)
        Me.picImagemAssinaturaPresidenteCALMETEC.TabIndex = 19
        Me.picImagemAssinaturaPresidenteCALMETEC.TabStop = False
        '
        'picImagemAssinaturaPresidenteCETRAN
        '
        Me.picImagemAssinaturaPresidenteCETRAN.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteCETRAN.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteCETRAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteCETRAN.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteCETRAN.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteCETRAN.Location = New System.Drawing.Point(592, 265)
        Me.picImagemAssinaturaPresidenteCETRAN.Name = "picImagemAssinaturaPresidenteCETRAN"
        Me.picImagemAssinaturaPresidenteCETRAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteCETRAN.Size = New System.Drawing.Size(281, 83)
        Me.picImagemAssinaturaPresidenteCETRAN.TabIndex = 18
        Me.picImagemAssinaturaPresidenteCETRAN.TabStop = False
        '
        'picImagemLogotipoPrefPoa
        '
        Me.picImagemLogotipoPrefPoa.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemLogotipoPrefPoa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemLogotipoPrefPoa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemLogotipoPrefPoa.Image = CType(resources.GetObject("picImagemLogotipoPrefPoa.Image"), System.Drawing.Image)
        Me.picImagemLogotipoPrefPoa.Location = New System.Drawing.Point(592, 100)
        Me.picImagemLogotipoPrefPoa.Name = "picImagemLogotipoPrefPoa"
        Me.picImagemLogotipoPrefPoa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemLogotipoPrefPoa.Size = New System.Drawing.Size(129, 161)
        Me.picImagemLogotipoPrefPoa.TabIndex = 17
        Me.picImagemLogotipoPrefPoa.TabStop = False
        '
        'picImagemAssinaturaContabilistaRecEletAulas
        '
        Me.picImagemAssinaturaContabilistaRecEletAulas.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaContabilistaRecEletAulas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaContabilistaRecEletAulas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaContabilistaRecEletAulas.Image = CType(resources.GetObject("picImagemAssinaturaContabilistaRecEletAulas.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaContabilistaRecEletAulas.Location = New System.Drawing.Point(304, 272)
        Me.picImagemAssinaturaContabilistaRecEletAulas.Name = "picImagemAssinaturaContabilistaRecEletAulas"
        Me.picImagemAssinaturaContabilistaRecEletAulas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaContabilistaRecEletAulas.Size = New System.Drawing.Size(281, 75)
        Me.picImagemAssinaturaContabilistaRecEletAulas.TabIndex = 16
        Me.picImagemAssinaturaContabilistaRecEletAulas.TabStop = False
        '
        'picImagemAssinaturaPresidenteCALMETEC_FILOMENA
        '
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteCALMETEC_FILOMENA.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.Location = New System.Drawing.Point(304, 360)
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.Name = "picImagemAssinaturaPresidenteCALMETEC_FILOMENA"
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.Size = New System.Drawing.Size(33, 83)
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.TabIndex = 15
        Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA.TabStop = False
        '
        'picImagemAssinaturaPresidenteCALMETEC_ANT
        '
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteCALMETEC_ANT.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.Location = New System.Drawing.Point(214, 362)
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.Name = "picImagemAssinaturaPresidenteCALMETEC_ANT"
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.Size = New System.Drawing.Size(41, 91)
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.TabIndex = 4
        Me.picImagemAssinaturaPresidenteCALMETEC_ANT.TabStop = False
        '
        'picImagemBrasaoEstadoPretoBrancoPintado
        '
        Me.picImagemBrasaoEstadoPretoBrancoPintado.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoPretoBrancoPintado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoPretoBrancoPintado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoPretoBrancoPintado.Image = CType(resources.GetObject("picImagemBrasaoEstadoPretoBrancoPintado.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoPretoBrancoPintado.Location = New System.Drawing.Point(144, 0)
        Me.picImagemBrasaoEstadoPretoBrancoPintado.Name = "picImagemBrasaoEstadoPretoBrancoPintado"
        Me.picImagemBrasaoEstadoPretoBrancoPintado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoPretoBrancoPintado.Size = New System.Drawing.Size(129, 177)
        Me.picImagemBrasaoEstadoPretoBrancoPintado.TabIndex = 13
        Me.picImagemBrasaoEstadoPretoBrancoPintado.TabStop = False
        '
        'picImagemBrasaoEstadoColorida
        '
        Me.picImagemBrasaoEstadoColorida.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoColorida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoColorida.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoColorida.Image = CType(resources.GetObject("picImagemBrasaoEstadoColorida.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoColorida.Location = New System.Drawing.Point(8, 0)
        Me.picImagemBrasaoEstadoColorida.Name = "picImagemBrasaoEstadoColorida"
        Me.picImagemBrasaoEstadoColorida.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoColorida.Size = New System.Drawing.Size(129, 177)
        Me.picImagemBrasaoEstadoColorida.TabIndex = 12
        Me.picImagemBrasaoEstadoColorida.TabStop = False
        '
        'picImagemLogotipoDenatran
        '
        Me.picImagemLogotipoDenatran.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemLogotipoDenatran.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemLogotipoDenatran.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemLogotipoDenatran.Image = CType(resources.GetObject("picImagemLogotipoDenatran.Image"), System.Drawing.Image)
        Me.picImagemLogotipoDenatran.Location = New System.Drawing.Point(8, 188)
        Me.picImagemLogotipoDenatran.Name = "picImagemLogotipoDenatran"
        Me.picImagemLogotipoDenatran.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemLogotipoDenatran.Size = New System.Drawing.Size(281, 75)
        Me.picImagemLogotipoDenatran.TabIndex = 11
        Me.picImagemLogotipoDenatran.TabStop = False
        '
        'picImagemBrasaoEstadoColoridaANT
        '
        Me.picImagemBrasaoEstadoColoridaANT.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoColoridaANT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoColoridaANT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoColoridaANT.Image = CType(resources.GetObject("picImagemBrasaoEstadoColoridaANT.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoColoridaANT.Location = New System.Drawing.Point(0, 360)
        Me.picImagemBrasaoEstadoColoridaANT.Name = "picImagemBrasaoEstadoColoridaANT"
        Me.picImagemBrasaoEstadoColoridaANT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoColoridaANT.Size = New System.Drawing.Size(41, 91)
        Me.picImagemBrasaoEstadoColoridaANT.TabIndex = 10
        Me.picImagemBrasaoEstadoColoridaANT.TabStop = False
        '
        'picImagemBrasaoEstadoPretoBrancoPintadoANT
        '
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.Image = CType(resources.GetObject("picImagemBrasaoEstadoPretoBrancoPintadoANT.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.Location = New System.Drawing.Point(43, 361)
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.Name = "picImagemBrasaoEstadoPretoBrancoPintadoANT"
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.Size = New System.Drawing.Size(41, 91)
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.TabIndex = 9
        Me.picImagemBrasaoEstadoPretoBrancoPintadoANT.TabStop = False
        '
        'picImagemBrasaoEstadoPretoBrancoVasado
        '
        Me.picImagemBrasaoEstadoPretoBrancoVasado.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoPretoBrancoVasado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoPretoBrancoVasado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoPretoBrancoVasado.Image = CType(resources.GetObject("picImagemBrasaoEstadoPretoBrancoVasado.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoPretoBrancoVasado.Location = New System.Drawing.Point(86, 361)
        Me.picImagemBrasaoEstadoPretoBrancoVasado.Name = "picImagemBrasaoEstadoPretoBrancoVasado"
        Me.picImagemBrasaoEstadoPretoBrancoVasado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoPretoBrancoVasado.Size = New System.Drawing.Size(41, 91)
        Me.picImagemBrasaoEstadoPretoBrancoVasado.TabIndex = 8
        Me.picImagemBrasaoEstadoPretoBrancoVasado.TabStop = False
        '
        'picImagemBrasaoPais
        '
        Me.picImagemBrasaoPais.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoPais.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoPais.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoPais.Image = CType(resources.GetObject("picImagemBrasaoPais.Image"), System.Drawing.Image)
        Me.picImagemBrasaoPais.Location = New System.Drawing.Point(304, 0)
        Me.picImagemBrasaoPais.Name = "picImagemBrasaoPais"
        Me.picImagemBrasaoPais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoPais.Size = New System.Drawing.Size(92, 97)
        Me.picImagemBrasaoPais.TabIndex = 7
        Me.picImagemBrasaoPais.TabStop = False
        '
        'picImagemBrasaoEstadoBorrado1
        '
        Me.picImagemBrasaoEstadoBorrado1.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoBorrado1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoBorrado1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoBorrado1.Image = CType(resources.GetObject("picImagemBrasaoEstadoBorrado1.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoBorrado1.Location = New System.Drawing.Point(171, 361)
        Me.picImagemBrasaoEstadoBorrado1.Name = "picImagemBrasaoEstadoBorrado1"
        Me.picImagemBrasaoEstadoBorrado1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoBorrado1.Size = New System.Drawing.Size(41, 91)
        Me.picImagemBrasaoEstadoBorrado1.TabIndex = 6
        Me.picImagemBrasaoEstadoBorrado1.TabStop = False
        '
        'picImagemBrasaoEstadoBorrado2
        '
        Me.picImagemBrasaoEstadoBorrado2.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemBrasaoEstadoBorrado2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemBrasaoEstadoBorrado2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemBrasaoEstadoBorrado2.Image = CType(resources.GetObject("picImagemBrasaoEstadoBorrado2.Image"), System.Drawing.Image)
        Me.picImagemBrasaoEstadoBorrado2.Location = New System.Drawing.Point(128, 362)
        Me.picImagemBrasaoEstadoBorrado2.Name = "picImagemBrasaoEstadoBorrado2"
        Me.picImagemBrasaoEstadoBorrado2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemBrasaoEstadoBorrado2.Size = New System.Drawing.Size(41, 91)
        Me.picImagemBrasaoEstadoBorrado2.TabIndex = 5
        Me.picImagemBrasaoEstadoBorrado2.TabStop = False
        '
        'picImagemLogotipoCalmetec
        '
        Me.picImagemLogotipoCalmetec.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemLogotipoCalmetec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemLogotipoCalmetec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemLogotipoCalmetec.Image = CType(resources.GetObject("picImagemLogotipoCalmetec.Image"), System.Drawing.Image)
        Me.picImagemLogotipoCalmetec.Location = New System.Drawing.Point(352, 360)
        Me.picImagemLogotipoCalmetec.Name = "picImagemLogotipoCalmetec"
        Me.picImagemLogotipoCalmetec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemLogotipoCalmetec.Size = New System.Drawing.Size(281, 75)
        Me.picImagemLogotipoCalmetec.TabIndex = 3
        Me.picImagemLogotipoCalmetec.TabStop = False
        '
        'picImagemLogotipoBrasaoGIDHabEdital
        '
        Me.picImagemLogotipoBrasaoGIDHabEdital.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemLogotipoBrasaoGIDHabEdital.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemLogotipoBrasaoGIDHabEdital.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemLogotipoBrasaoGIDHabEdital.Image = CType(resources.GetObject("picImagemLogotipoBrasaoGIDHabEdital.Image"), System.Drawing.Image)
        Me.picImagemLogotipoBrasaoGIDHabEdital.Location = New System.Drawing.Point(304, 102)
        Me.picImagemLogotipoBrasaoGIDHabEdital.Name = "picImagemLogotipoBrasaoGIDHabEdital"
        Me.picImagemLogotipoBrasaoGIDHabEdital.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemLogotipoBrasaoGIDHabEdital.Size = New System.Drawing.Size(281, 75)
        Me.picImagemLogotipoBrasaoGIDHabEdital.TabIndex = 2
        Me.picImagemLogotipoBrasaoGIDHabEdital.TabStop = False
        '
        'picImagemAssinaturaContabilistaRecEletAulas_old
        '
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.Image = CType(resources.GetObject("picImagemAssinaturaContabilistaRecEletAulas_old.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.Location = New System.Drawing.Point(256, 362)
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.Name = "picImagemAssinaturaContabilistaRecEletAulas_old"
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.Size = New System.Drawing.Size(41, 91)
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.TabIndex = 1
        Me.picImagemAssinaturaContabilistaRecEletAulas_old.TabStop = False
        '
        'picImagemLogotipoCetran
        '
        Me.picImagemLogotipoCetran.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemLogotipoCetran.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemLogotipoCetran.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemLogotipoCetran.Image = CType(resources.GetObject("picImagemLogotipoCetran.Image"), System.Drawing.Image)
        Me.picImagemLogotipoCetran.Location = New System.Drawing.Point(8, 274)
        Me.picImagemLogotipoCetran.Name = "picImagemLogotipoCetran"
        Me.picImagemLogotipoCetran.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemLogotipoCetran.Size = New System.Drawing.Size(271, 85)
        Me.picImagemLogotipoCetran.TabIndex = 0
        Me.picImagemLogotipoCetran.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 456)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(593, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = ".   ESTES ACIMA ESTÃO FORA DE USO"
        '
        'picImagemAssinaturaPresidenteCALMETEC20112013
        '
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.BackColor = System.Drawing.SystemColors.Control
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.ForeColor = System.Drawing.SystemColors.ControlText
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.Image = CType(resources.GetObject("picImagemAssinaturaPresidenteCALMETEC20112013.Image"), System.Drawing.Image)
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.Location = New System.Drawing.Point(639, 360)
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.Name = "picImagemAssinaturaPresidenteCALMETEC20112013"
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.Size = New System.Drawing.Size(45, 83)
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.TabIndex = 22
        Me.picImagemAssinaturaPresidenteCALMETEC20112013.TabStop = False
        '
        'ImagensParametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(880, 486)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteCALMETEC20112013)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteJARIDETRAN)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteDAER)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteCALMETEC)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteCETRAN)
        Me.Controls.Add(Me.picImagemLogotipoPrefPoa)
        Me.Controls.Add(Me.picImagemAssinaturaContabilistaRecEletAulas)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA)
        Me.Controls.Add(Me.picImagemAssinaturaPresidenteCALMETEC_ANT)
        Me.Controls.Add(Me.picImagemBrasaoEstadoPretoBrancoPintado)
        Me.Controls.Add(Me.picImagemBrasaoEstadoColorida)
        Me.Controls.Add(Me.picImagemLogotipoDenatran)
        Me.Controls.Add(Me.picImagemBrasaoEstadoColoridaANT)
        Me.Controls.Add(Me.picImagemBrasaoEstadoPretoBrancoPintadoANT)
        Me.Controls.Add(Me.picImagemBrasaoEstadoPretoBrancoVasado)
        Me.Controls.Add(Me.picImagemBrasaoPais)
        Me.Controls.Add(Me.picImagemBrasaoEstadoBorrado1)
        Me.Controls.Add(Me.picImagemBrasaoEstadoBorrado2)
        Me.Controls.Add(Me.picImagemLogotipoCalmetec)
        Me.Controls.Add(Me.picImagemLogotipoBrasaoGIDHabEdital)
        Me.Controls.Add(Me.picImagemAssinaturaContabilistaRecEletAulas_old)
        Me.Controls.Add(Me.picImagemLogotipoCetran)
        Me.Controls.Add(Me.Label1)
        Me.Location = New System.Drawing.Point(111, 158)
        Me.Name = "ImagensParametros"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.picImagemAssinaturaPresidenteJARIDETRAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteDAER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteCETRAN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemLogotipoPrefPoa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaContabilistaRecEletAulas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC_FILOMENA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC_ANT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoPintado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoColorida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemLogotipoDenatran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoColoridaANT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoPintadoANT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoPretoBrancoVasado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoPais, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoBorrado1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemBrasaoEstadoBorrado2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemLogotipoCalmetec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemLogotipoBrasaoGIDHabEdital, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaContabilistaRecEletAulas_old, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemLogotipoCetran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picImagemAssinaturaPresidenteCALMETEC20112013, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents picImagemAssinaturaPresidenteCALMETEC20112013 As System.Windows.Forms.PictureBox
#End Region
End Class
End Namespace
