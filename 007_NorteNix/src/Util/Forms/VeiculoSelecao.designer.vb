Namespace Util.Forms
Partial Class VeiculoSelecao
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _fmInfoVei_2 As System.Windows.Forms.Panel
	Public WithEvents lbllblProprietario As System.Windows.Forms.Label
	Public WithEvents lblProprietario As System.Windows.Forms.Label
	Public WithEvents lblPropEnd1 As System.Windows.Forms.Label
	Public WithEvents lblPropEnd2 As System.Windows.Forms.Label
	Public WithEvents lbllblPropEnd As System.Windows.Forms.Label
	Public WithEvents lblPropCpfCnpj As System.Windows.Forms.Label
	Public WithEvents _fmInfoVei_0 As System.Windows.Forms.Panel
	Public WithEvents lblUFPlaca As System.Windows.Forms.Label
	Public WithEvents _Label1_23 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents lblPlaca As System.Windows.Forms.Label
	Public WithEvents lblLPlacaNumeros As System.Windows.Forms.Label
	Public WithEvents lblPlacaNumeros As System.Windows.Forms.Label
	Public WithEvents _fmInfo_2 As System.Windows.Forms.GroupBox
	Public WithEvents _cmdNav_5 As System.Windows.Forms.Button
	Public WithEvents _cmdNav_4 As System.Windows.Forms.Button
	Public WithEvents _cmdNav_3 As System.Windows.Forms.Button
	Public WithEvents _cmdNav_2 As System.Windows.Forms.Button
	Public WithEvents _cmdNav_1 As System.Windows.Forms.Button
	Public WithEvents _cmdNav_0 As System.Windows.Forms.Button
	Public WithEvents prVeiChassi1 As Controls.Veiculos.VeiChassi
	Public WithEvents prUF1 As Controls.Gerais.prUF
	Public WithEvents prVeiPlaca1 As Controls.Veiculos.VeiPlaca
	Public WithEvents _lblToolTip_1 As System.Windows.Forms.Label
	Public WithEvents _lblToolTip_0 As System.Windows.Forms.Label
	Public WithEvents _fmInfo_0 As System.Windows.Forms.GroupBox
	Public WithEvents prlVeiculos As Controls.Listas.prDataGrid
	Public WithEvents _fmInfo_1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents cmdNav As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents fmInfo As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents fmInfoVei As Microsoft.VisualBasic.Compatibility.VB6.PanelArray
	Public WithEvents lblToolTip As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
End Namespace
