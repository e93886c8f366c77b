Namespace Controls.Veiculos
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VeiPagtos
    Inherits prBaseControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents _lstTarifas_ColumnHeader_1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _lstTarifas_ColumnHeader_2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents _lstTarifas_ColumnHeader_3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstTarifas As System.Windows.Forms.ListView
    Friend WithEvents lblDebDeposito As System.Windows.Forms.Label
    Friend WithEvents lblMsgDebito As System.Windows.Forms.Label
    Friend WithEvents lblTotalDebitos As System.Windows.Forms.Label
    Friend WithEvents lblPrazoJulg As System.Windows.Forms.Label
    Friend WithEvents _lblQtdInfra_5 As System.Windows.Forms.Label
    Friend WithEvents _lblValInfra_5 As System.Windows.Forms.Label
    Friend WithEvents _lblExerSeg_3 As System.Windows.Forms.Label
    Friend WithEvents lblExerAntIPVA As System.Windows.Forms.Label
    Friend WithEvents _lblExerSeg_2 As System.Windows.Forms.Label
    Friend WithEvents _lblMsgSeg_2 As System.Windows.Forms.Label
    Friend WithEvents _lblTotalSeg_2 As System.Windows.Forms.Label
    Friend WithEvents lblTotalGeral As System.Windows.Forms.Label
    Friend WithEvents _lblTotalInfra_1 As System.Windows.Forms.Label
    Friend WithEvents _lblTotalSeg_1 As System.Windows.Forms.Label
    Friend WithEvents _lblTotalSeg_0 As System.Windows.Forms.Label
    Friend WithEvents lblTotalLicenc As System.Windows.Forms.Label
    Friend WithEvents lblTotalAntIPVA As System.Windows.Forms.Label
    Friend WithEvents lblTotalAtuIPVA As System.Windows.Forms.Label
    Friend WithEvents lblTotalPagar As System.Windows.Forms.Label
    Friend WithEvents _lblValInfra_4 As System.Windows.Forms.Label
    Friend WithEvents _lblValInfra_2 As System.Windows.Forms.Label
    Friend WithEvents _lblValInfra_1 As System.Windows.Forms.Label
    Friend WithEvents _lblValInfra_0 As System.Windows.Forms.Label
    Friend WithEvents lblValor As System.Windows.Forms.Label
    Friend WithEvents _lblQtdInfra_4 As System.Windows.Forms.Label
    Friend WithEvents _lblQtdInfra_2 As System.Windows.Forms.Label
    Friend WithEvents _lblQtdInfra_1 As System.Windows.Forms.Label
    Friend WithEvents _lblQtdInfra_0 As System.Windows.Forms.Label
    Friend WithEvents lblQuantidade As System.Windows.Forms.Label
    Friend WithEvents lblTarifas As System.Windows.Forms.Label
    Friend WithEvents lblVencidasNaoParc As System.Windows.Forms.Label
    Friend WithEvents lblSuspensas As System.Windows.Forms.Label
    Friend WithEvents lblAVencer As System.Windows.Forms.Label
    Friend WithEvents lblPrazo As System.Windows.Forms.Label
    Friend WithEvents lblInfracoes As System.Windows.Forms.Label
    Friend WithEvents _lblMsgSeg_1 As System.Windows.Forms.Label
    Friend WithEvents _lblMsgSeg_0 As System.Windows.Forms.Label
    Friend WithEvents lblCategoria As System.Windows.Forms.Label
    Friend WithEvents _lblExerSeg_1 As System.Windows.Forms.Label
    Friend WithEvents _lblExerSeg_0 As System.Windows.Forms.Label
    Friend WithEvents lblSeguro As System.Windows.Forms.Label
    Friend WithEvents lblMsgLicencAtual As System.Windows.Forms.Label
    Friend WithEvents lblExerLicencAtu As System.Windows.Forms.Label
    Friend WithEvents lblMsgLicenc As System.Windows.Forms.Label
    Friend WithEvents lblLicenciamento As System.Windows.Forms.Label
    Friend WithEvents lblMsgAtuIPVA As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_5 As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_2 As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_4 As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_1 As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_3 As System.Windows.Forms.Label
    Friend WithEvents _lblExerAntSit_0 As System.Windows.Forms.Label
    Friend WithEvents lblExerAtuIPVA As System.Windows.Forms.Label
    Friend WithEvents lblIPVA As System.Windows.Forms.Label
    Friend WithEvents lblExerAntSit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblExerSeg As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblMsgSeg As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblQtdInfra As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblTotalInfra As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblTotalSeg As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents lblValInfra As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblPrazoJulg = New System.Windows.Forms.Label()
        Me.lblVencidasNaoParc = New System.Windows.Forms.Label()
        Me.lblSuspensas = New System.Windows.Forms.Label()
        Me.lblAVencer = New System.Windows.Forms.Label()
        Me.lblPrazo = New System.Windows.Forms.Label()
        Me.lstTarifas = New System.Windows.Forms.ListView()
        Me._lstTarifas_ColumnHeader_1 = New System.Windows.Forms.ColumnHeader()
        Me._lstTarifas_ColumnHeader_2 = New System.Windows.Forms.ColumnHeader()
        Me._lstTarifas_ColumnHeader_3 = New System.Windows.Forms.ColumnHeader()
        Me.lblDebDeposito = New System.Windows.Forms.Label()
        Me.lblMsgDebito = New System.Windows.Forms.Label()
        Me.lblTotalDebitos = New System.Windows.Forms.Label()
        Me._lblQtdInfra_5 = New System.Windows.Forms.Label()
        Me._lblValInfra_5 = New System.Windows.Forms.Label()
        Me._lblExerSeg_3 = New System.Windows.Forms.Label()
        Me.lblExerAntIPVA = New System.Windows.Forms.Label()
        Me._lblExerSeg_2 = New System.Windows.Forms.Label()
        Me._lblMsgSeg_2 = New System.Windows.Forms.Label()
        Me._lblTotalSeg_2 = New System.Windows.Forms.Label()
        Me.lblTotalGeral = New System.Windows.Forms.Label()
        Me._lblTotalInfra_1 = New System.Windows.Forms.Label()
        Me._lblTotalSeg_1 = New System.Windows.Forms.Label()
        Me._lblTotalSeg_0 = New System.Windows.Forms.Label()
        Me.lblTotalLicenc = New System.Windows.Forms.Label()
        Me.lblTotalAntIPVA = New System.Windows.Forms.Label()
        Me.lblTotalAtuIPVA = New System.Windows.Forms.Label()
        Me.lblTotalPagar = New System.Windows.Forms.Label()
        Me._lblValInfra_4 = New System.Windows.Forms.Label()
        Me._lblValInfra_2 = New System.Windows.Forms.Label()
        Me._lblValInfra_1 = New System.Windows.Forms.Label()
        Me._lblValInfra_0 = New System.Windows.Forms.Label()
        Me.lblValor = New System.Windows.Forms.Label()
        Me._lblQtdInfra_4 = New System.Windows.Forms.Label()
        Me._lblQtdInfra_2 = New System.Windows.Forms.Label()
        Me._lblQtdInfra_1 = New System.Windows.Forms.Label()
        Me._lblQtdInfra_0 = New System.Windows.Forms.Label()
        Me.lblQuantidade = New System.Windows.Forms.Label()
        Me.lblTarifas = New System.Windows.Forms.Label()
        Me.lblInfracoes = New System.Windows.Forms.Label()
        Me._lblMsgSeg_1 = New System.Windows.Forms.Label()
        Me._lblMsgSeg_0 = New System.Windows.Forms.Label()
        Me.lblCategoria = New System.Windows.Forms.Label()
        Me._lblExerSeg_1 = New System.Windows.Forms.Label()
        Me._lblExerSeg_0 = New System.Windows.Forms.Label()
        Me.lblSeguro = New System.Windows.Forms.Label()
        Me.lblMsgLicencAtual = New System.Windows.Forms.Label()
        Me.lblExerLicencAtu = New System.Windows.Forms.Label()
        Me.lblMsgLicenc = New System.Windows.Forms.Label()
        Me.lblLicenciamento = New System.Windows.Forms.Label()
        Me.lblMsgAtuIPVA = New System.Windows.Forms.Label()
        Me._lblExerAntSit_5 = New System.Windows.Forms.Label()
        Me._lblExerAntSit_2 = New System.Windows.Forms.Label()
        Me._lblExerAntSit_4 = New System.Windows.Forms.Label()
        Me._lblExerAntSit_1 = New System.Windows.Forms.Label()
        Me._lblExerAntSit_3 = New System.Windows.Forms.Label()
        Me._lblExerAntSit_0 = New System.Windows.Forms.Label()
        Me.lblExerAtuIPVA = New System.Windows.Forms.Label()
        Me.lblIPVA = New System.Windows.Forms.Label()
        Me.lblExerAntSit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblExerSeg = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMsgSeg = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblQtdInfra = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblTotalInfra = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblTotalSeg = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblValInfra = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.lblExerAntSit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExerSeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMsgSeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblQtdInfra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalInfra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalSeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblValInfra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPrazoJulg
        '
        Me.lblPrazoJulg.AutoSize = True
        Me.lblPrazoJulg.BackColor = System.Drawing.Color.Transparent
        Me.lblPrazoJulg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrazoJulg.Location = New System.Drawing.Point(8, 171)
        Me.lblPrazoJulg.Name = "lblPrazoJulg"
        Me.lblPrazoJulg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrazoJulg.Size = New System.Drawing.Size(151, 13)
        Me.lblPrazoJulg.TabIndex = 51
        Me.lblPrazoJulg.Text = "Aguarda julgamento da defesa"
        Me.ToolTip1.SetToolTip(Me.lblPrazoJulg, "Aguarda julgamento da defesa")
        '
        'lblVencidasNaoParc
        '
        Me.lblVencidasNaoParc.AutoSize = True
        Me.lblVencidasNaoParc.BackColor = System.Drawing.Color.Transparent
        Me.lblVencidasNaoParc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVencidasNaoParc.Location = New System.Drawing.Point(8, 215)
        Me.lblVencidasNaoParc.Name = "lblVencidasNaoParc"
        Me.lblVencidasNaoParc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVencidasNaoParc.Size = New System.Drawing.Size(51, 13)
        Me.lblVencidasNaoParc.TabIndex = 23
        Me.lblVencidasNaoParc.Text = "Vencidas"
        Me.ToolTip1.SetToolTip(Me.lblVencidasNaoParc, "Infração vencida e não paga. ")
        '
        'lblSuspensas
        '
        Me.lblSuspensas.AutoSize = True
        Me.lblSuspensas.BackColor = System.Drawing.Color.Transparent
        Me.lblSuspensas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSuspensas.Location = New System.Drawing.Point(8, 200)
        Me.lblSuspensas.Name = "lblSuspensas"
        Me.lblSuspensas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSuspensas.Size = New System.Drawing.Size(112, 13)
        Me.lblSuspensas.TabIndex = 22
        Me.lblSuspensas.Text = "Suspensas não pagas"
        Me.ToolTip1.SetToolTip(Me.lblSuspensas, "Infração em que o Auto de Infração foi suspenso e que não consta o pagamento.")
        '
        'lblAVencer
        '
        Me.lblAVencer.AutoSize = True
        Me.lblAVencer.BackColor = System.Drawing.Color.Transparent
        Me.lblAVencer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAVencer.Location = New System.Drawing.Point(8, 186)
        Me.lblAVencer.Name = "lblAVencer"
        Me.lblAVencer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAVencer.Size = New System.Drawing.Size(50, 13)
        Me.lblAVencer.TabIndex = 21
        Me.lblAVencer.Text = "A vencer"
        Me.ToolTip1.SetToolTip(Me.lblAVencer, "Infração em que já foi imposta a penalidade - impressa a NIP, mas ainda no prazo " & _
                "de pagamento com desconto.")
        '
        'lblPrazo
        '
        Me.lblPrazo.AutoSize = True
        Me.lblPrazo.BackColor = System.Drawing.Color.Transparent
        Me.lblPrazo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrazo.Location = New System.Drawing.Point(8, 156)
        Me.lblPrazo.Name = "lblPrazo"
        Me.lblPrazo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrazo.Size = New System.Drawing.Size(135, 13)
        Me.lblPrazo.TabIndex = 20
        Me.lblPrazo.Text = "Aguarda prazo para defesa"
        Me.ToolTip1.SetToolTip(Me.lblPrazo, "Aguarda prazo para interposição de defesa")
        '
        'lstTarifas
        '
        Me.lstTarifas.BackColor = System.Drawing.SystemColors.Control
        Me.lstTarifas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstTarifas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me._lstTarifas_ColumnHeader_1, Me._lstTarifas_ColumnHeader_2, Me._lstTarifas_ColumnHeader_3})
        Me.lstTarifas.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lstTarifas.FullRowSelect = True
        Me.lstTarifas.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstTarifas.Location = New System.Drawing.Point(6, 261)
        Me.lstTarifas.Name = "lstTarifas"
        Me.lstTarifas.Size = New System.Drawing.Size(525, 45)
        Me.lstTarifas.TabIndex = 46
        Me.lstTarifas.UseCompatibleStateImageBehavior = False
        Me.lstTarifas.View = System.Windows.Forms.View.Details
        '
        '_lstTarifas_ColumnHeader_1
        '
        Me._lstTarifas_ColumnHeader_1.Width = 459
        '
        '_lstTarifas_ColumnHeader_2
        '
        Me._lstTarifas_ColumnHeader_2.Width = 306
        '
        '_lstTarifas_ColumnHeader_3
        '
        Me._lstTarifas_ColumnHeader_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me._lstTarifas_ColumnHeader_3.Width = 133
        '
        'lblDebDeposito
        '
        Me.lblDebDeposito.AutoSize = True
        Me.lblDebDeposito.BackColor = System.Drawing.Color.Transparent
        Me.lblDebDeposito.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDebDeposito.Location = New System.Drawing.Point(0, 230)
        Me.lblDebDeposito.Name = "lblDebDeposito"
        Me.lblDebDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDebDeposito.Size = New System.Drawing.Size(106, 13)
        Me.lblDebDeposito.TabIndex = 54
        Me.lblDebDeposito.Text = "Débitos de Depósito:"
        Me.lblDebDeposito.Visible = False
        '
        'lblMsgDebito
        '
        Me.lblMsgDebito.AutoSize = True
        Me.lblMsgDebito.BackColor = System.Drawing.Color.Transparent
        Me.lblMsgDebito.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgDebito.Location = New System.Drawing.Point(123, 230)
        Me.lblMsgDebito.Name = "lblMsgDebito"
        Me.lblMsgDebito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsgDebito.Size = New System.Drawing.Size(39, 13)
        Me.lblMsgDebito.TabIndex = 53
        Me.lblMsgDebito.Text = "<Msg>"
        '
        'lblTotalDebitos
        '
        Me.lblTotalDebitos.AutoSize = True
        Me.lblTotalDebitos.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalDebitos.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalDebitos.Location = New System.Drawing.Point(439, 230)
        Me.lblTotalDebitos.Name = "lblTotalDebitos"
        Me.lblTotalDebitos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalDebitos.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalDebitos.TabIndex = 52
        Me.lblTotalDebitos.Text = "99.999.999,99"
        Me.lblTotalDebitos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblQtdInfra_5
        '
        Me._lblQtdInfra_5.AutoSize = True
        Me._lblQtdInfra_5.BackColor = System.Drawing.Color.Transparent
        Me._lblQtdInfra_5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblQtdInfra.SetIndex(Me._lblQtdInfra_5, CType(5, Short))
        Me._lblQtdInfra_5.Location = New System.Drawing.Point(204, 171)
        Me._lblQtdInfra_5.Name = "_lblQtdInfra_5"
        Me._lblQtdInfra_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblQtdInfra_5.Size = New System.Drawing.Size(34, 13)
        Me._lblQtdInfra_5.TabIndex = 50
        Me._lblQtdInfra_5.Text = "9.999"
        Me._lblQtdInfra_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblValInfra_5
        '
        Me._lblValInfra_5.AutoSize = True
        Me._lblValInfra_5.BackColor = System.Drawing.Color.Transparent
        Me._lblValInfra_5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblValInfra.SetIndex(Me._lblValInfra_5, CType(5, Short))
        Me._lblValInfra_5.Location = New System.Drawing.Point(243, 171)
        Me._lblValInfra_5.Name = "_lblValInfra_5"
        Me._lblValInfra_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValInfra_5.Size = New System.Drawing.Size(76, 13)
        Me._lblValInfra_5.TabIndex = 49
        Me._lblValInfra_5.Text = "99.999.999,99"
        Me._lblValInfra_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblExerSeg_3
        '
        Me._lblExerSeg_3.AutoSize = True
        Me._lblExerSeg_3.BackColor = System.Drawing.Color.Transparent
        Me._lblExerSeg_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerSeg.SetIndex(Me._lblExerSeg_3, CType(3, Short))
        Me._lblExerSeg_3.Location = New System.Drawing.Point(178, 82)
        Me._lblExerSeg_3.Name = "_lblExerSeg_3"
        Me._lblExerSeg_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerSeg_3.Size = New System.Drawing.Size(55, 13)
        Me._lblExerSeg_3.TabIndex = 48
        Me._lblExerSeg_3.Text = "Categoria:"
        '
        'lblExerAntIPVA
        '
        Me.lblExerAntIPVA.AutoSize = True
        Me.lblExerAntIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblExerAntIPVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerAntIPVA.Location = New System.Drawing.Point(8, 28)
        Me.lblExerAntIPVA.Name = "lblExerAntIPVA"
        Me.lblExerAntIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExerAntIPVA.Size = New System.Drawing.Size(106, 13)
        Me.lblExerAntIPVA.TabIndex = 47
        Me.lblExerAntIPVA.Text = "Exercícios anteriores"
        '
        '_lblExerSeg_2
        '
        Me._lblExerSeg_2.AutoSize = True
        Me._lblExerSeg_2.BackColor = System.Drawing.Color.Transparent
        Me._lblExerSeg_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerSeg.SetIndex(Me._lblExerSeg_2, CType(2, Short))
        Me._lblExerSeg_2.Location = New System.Drawing.Point(8, 127)
        Me._lblExerSeg_2.Name = "_lblExerSeg_2"
        Me._lblExerSeg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerSeg_2.Size = New System.Drawing.Size(86, 13)
        Me._lblExerSeg_2.TabIndex = 45
        Me._lblExerSeg_2.Text = "Exercício <Ano>"
        '
        '_lblMsgSeg_2
        '
        Me._lblMsgSeg_2.AutoSize = True
        Me._lblMsgSeg_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMsgSeg_2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgSeg.SetIndex(Me._lblMsgSeg_2, CType(2, Short))
        Me._lblMsgSeg_2.Location = New System.Drawing.Point(94, 127)
        Me._lblMsgSeg_2.Name = "_lblMsgSeg_2"
        Me._lblMsgSeg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMsgSeg_2.Size = New System.Drawing.Size(39, 13)
        Me._lblMsgSeg_2.TabIndex = 44
        Me._lblMsgSeg_2.Text = "<Msg>"
        '
        '_lblTotalSeg_2
        '
        Me._lblTotalSeg_2.AutoSize = True
        Me._lblTotalSeg_2.BackColor = System.Drawing.Color.Transparent
        Me._lblTotalSeg_2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalSeg.SetIndex(Me._lblTotalSeg_2, CType(2, Short))
        Me._lblTotalSeg_2.Location = New System.Drawing.Point(439, 127)
        Me._lblTotalSeg_2.Name = "_lblTotalSeg_2"
        Me._lblTotalSeg_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTotalSeg_2.Size = New System.Drawing.Size(76, 13)
        Me._lblTotalSeg_2.TabIndex = 43
        Me._lblTotalSeg_2.Text = "99.999.999,99"
        Me._lblTotalSeg_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalGeral
        '
        Me.lblTotalGeral.AutoSize = True
        Me.lblTotalGeral.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalGeral.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalGeral.Location = New System.Drawing.Point(439, 322)
        Me.lblTotalGeral.Name = "lblTotalGeral"
        Me.lblTotalGeral.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalGeral.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalGeral.TabIndex = 42
        Me.lblTotalGeral.Text = "99.999.999,99"
        Me.lblTotalGeral.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblTotalInfra_1
        '
        Me._lblTotalInfra_1.AutoSize = True
        Me._lblTotalInfra_1.BackColor = System.Drawing.Color.Transparent
        Me._lblTotalInfra_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalInfra.SetIndex(Me._lblTotalInfra_1, CType(1, Short))
        Me._lblTotalInfra_1.Location = New System.Drawing.Point(439, 215)
        Me._lblTotalInfra_1.Name = "_lblTotalInfra_1"
        Me._lblTotalInfra_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTotalInfra_1.Size = New System.Drawing.Size(76, 13)
        Me._lblTotalInfra_1.TabIndex = 41
        Me._lblTotalInfra_1.Text = "99.999.999,99"
        Me._lblTotalInfra_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblTotalSeg_1
        '
        Me._lblTotalSeg_1.AutoSize = True
        Me._lblTotalSeg_1.BackColor = System.Drawing.Color.Transparent
        Me._lblTotalSeg_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalSeg.SetIndex(Me._lblTotalSeg_1, CType(1, Short))
        Me._lblTotalSeg_1.Location = New System.Drawing.Point(439, 112)
        Me._lblTotalSeg_1.Name = "_lblTotalSeg_1"
        Me._lblTotalSeg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTotalSeg_1.Size = New System.Drawing.Size(76, 13)
        Me._lblTotalSeg_1.TabIndex = 40
        Me._lblTotalSeg_1.Text = "99.999.999,99"
        Me._lblTotalSeg_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblTotalSeg_0
        '
        Me._lblTotalSeg_0.AutoSize = True
        Me._lblTotalSeg_0.BackColor = System.Drawing.Color.Transparent
        Me._lblTotalSeg_0.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalSeg.SetIndex(Me._lblTotalSeg_0, CType(0, Short))
        Me._lblTotalSeg_0.Location = New System.Drawing.Point(439, 97)
        Me._lblTotalSeg_0.Name = "_lblTotalSeg_0"
        Me._lblTotalSeg_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblTotalSeg_0.Size = New System.Drawing.Size(76, 13)
        Me._lblTotalSeg_0.TabIndex = 39
        Me._lblTotalSeg_0.Text = "99.999.999,99"
        Me._lblTotalSeg_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalLicenc
        '
        Me.lblTotalLicenc.AutoSize = True
        Me.lblTotalLicenc.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalLicenc.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalLicenc.Location = New System.Drawing.Point(439, 68)
        Me.lblTotalLicenc.Name = "lblTotalLicenc"
        Me.lblTotalLicenc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalLicenc.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalLicenc.TabIndex = 38
        Me.lblTotalLicenc.Text = "99.999.999,99"
        Me.lblTotalLicenc.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalAntIPVA
        '
        Me.lblTotalAntIPVA.AutoSize = True
        Me.lblTotalAntIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalAntIPVA.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalAntIPVA.Location = New System.Drawing.Point(439, 28)
        Me.lblTotalAntIPVA.Name = "lblTotalAntIPVA"
        Me.lblTotalAntIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalAntIPVA.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalAntIPVA.TabIndex = 37
        Me.lblTotalAntIPVA.Text = "99.999.999,99"
        Me.lblTotalAntIPVA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalAtuIPVA
        '
        Me.lblTotalAtuIPVA.AutoSize = True
        Me.lblTotalAtuIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalAtuIPVA.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblTotalAtuIPVA.Location = New System.Drawing.Point(439, 13)
        Me.lblTotalAtuIPVA.Name = "lblTotalAtuIPVA"
        Me.lblTotalAtuIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalAtuIPVA.Size = New System.Drawing.Size(76, 13)
        Me.lblTotalAtuIPVA.TabIndex = 36
        Me.lblTotalAtuIPVA.Text = "99.999.999,99"
        Me.lblTotalAtuIPVA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotalPagar
        '
        Me.lblTotalPagar.AutoSize = True
        Me.lblTotalPagar.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalPagar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotalPagar.Location = New System.Drawing.Point(424, 0)
        Me.lblTotalPagar.Name = "lblTotalPagar"
        Me.lblTotalPagar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalPagar.Size = New System.Drawing.Size(93, 13)
        Me.lblTotalPagar.TabIndex = 35
        Me.lblTotalPagar.Text = "Total a pagar (R$)"
        '
        '_lblValInfra_4
        '
        Me._lblValInfra_4.AutoSize = True
        Me._lblValInfra_4.BackColor = System.Drawing.Color.Transparent
        Me._lblValInfra_4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblValInfra.SetIndex(Me._lblValInfra_4, CType(4, Short))
        Me._lblValInfra_4.Location = New System.Drawing.Point(243, 215)
        Me._lblValInfra_4.Name = "_lblValInfra_4"
        Me._lblValInfra_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValInfra_4.Size = New System.Drawing.Size(76, 13)
        Me._lblValInfra_4.TabIndex = 34
        Me._lblValInfra_4.Text = "99.999.999,99"
        Me._lblValInfra_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblValInfra_2
        '
        Me._lblValInfra_2.AutoSize = True
        Me._lblValInfra_2.BackColor = System.Drawing.Color.Transparent
        Me._lblValInfra_2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblValInfra.SetIndex(Me._lblValInfra_2, CType(2, Short))
        Me._lblValInfra_2.Location = New System.Drawing.Point(243, 200)
        Me._lblValInfra_2.Name = "_lblValInfra_2"
        Me._lblValInfra_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValInfra_2.Size = New System.Drawing.Size(76, 13)
        Me._lblValInfra_2.TabIndex = 33
        Me._lblValInfra_2.Text = "99.999.999,99"
        Me._lblValInfra_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblValInfra_1
        '
        Me._lblValInfra_1.AutoSize = True
        Me._lblValInfra_1.BackColor = System.Drawing.Color.Transparent
        Me._lblValInfra_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblValInfra.SetIndex(Me._lblValInfra_1, CType(1, Short))
        Me._lblValInfra_1.Location = New System.Drawing.Point(243, 186)
        Me._lblValInfra_1.Name = "_lblValInfra_1"
        Me._lblValInfra_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValInfra_1.Size = New System.Drawing.Size(76, 13)
        Me._lblValInfra_1.TabIndex = 32
        Me._lblValInfra_1.Text = "99.999.999,99"
        Me._lblValInfra_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblValInfra_0
        '
        Me._lblValInfra_0.AutoSize = True
        Me._lblValInfra_0.BackColor = System.Drawing.Color.Transparent
        Me._lblValInfra_0.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblValInfra.SetIndex(Me._lblValInfra_0, CType(0, Short))
        Me._lblValInfra_0.Location = New System.Drawing.Point(243, 156)
        Me._lblValInfra_0.Name = "_lblValInfra_0"
        Me._lblValInfra_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblValInfra_0.Size = New System.Drawing.Size(76, 13)
        Me._lblValInfra_0.TabIndex = 31
        Me._lblValInfra_0.Text = "99.999.999,99"
        Me._lblValInfra_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblValor
        '
        Me.lblValor.AutoSize = True
        Me.lblValor.BackColor = System.Drawing.Color.Transparent
        Me.lblValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblValor.Location = New System.Drawing.Point(268, 141)
        Me.lblValor.Name = "lblValor"
        Me.lblValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblValor.Size = New System.Drawing.Size(54, 13)
        Me.lblValor.TabIndex = 30
        Me.lblValor.Text = "Valor (R$)"
        '
        '_lblQtdInfra_4
        '
        Me._lblQtdInfra_4.AutoSize = True
        Me._lblQtdInfra_4.BackColor = System.Drawing.Color.Transparent
        Me._lblQtdInfra_4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblQtdInfra.SetIndex(Me._lblQtdInfra_4, CType(4, Short))
        Me._lblQtdInfra_4.Location = New System.Drawing.Point(204, 215)
        Me._lblQtdInfra_4.Name = "_lblQtdInfra_4"
        Me._lblQtdInfra_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblQtdInfra_4.Size = New System.Drawing.Size(34, 13)
        Me._lblQtdInfra_4.TabIndex = 29
        Me._lblQtdInfra_4.Text = "9.999"
        Me._lblQtdInfra_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblQtdInfra_2
        '
        Me._lblQtdInfra_2.AutoSize = True
        Me._lblQtdInfra_2.BackColor = System.Drawing.Color.Transparent
        Me._lblQtdInfra_2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblQtdInfra.SetIndex(Me._lblQtdInfra_2, CType(2, Short))
        Me._lblQtdInfra_2.Location = New System.Drawing.Point(204, 200)
        Me._lblQtdInfra_2.Name = "_lblQtdInfra_2"
        Me._lblQtdInfra_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblQtdInfra_2.Size = New System.Drawing.Size(34, 13)
        Me._lblQtdInfra_2.TabIndex = 28
        Me._lblQtdInfra_2.Text = "9.999"
        Me._lblQtdInfra_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblQtdInfra_1
        '
        Me._lblQtdInfra_1.AutoSize = True
        Me._lblQtdInfra_1.BackColor = System.Drawing.Color.Transparent
        Me._lblQtdInfra_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblQtdInfra.SetIndex(Me._lblQtdInfra_1, CType(1, Short))
        Me._lblQtdInfra_1.Location = New System.Drawing.Point(204, 186)
        Me._lblQtdInfra_1.Name = "_lblQtdInfra_1"
        Me._lblQtdInfra_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblQtdInfra_1.Size = New System.Drawing.Size(34, 13)
        Me._lblQtdInfra_1.TabIndex = 27
        Me._lblQtdInfra_1.Text = "9.999"
        Me._lblQtdInfra_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblQtdInfra_0
        '
        Me._lblQtdInfra_0.AutoSize = True
        Me._lblQtdInfra_0.BackColor = System.Drawing.Color.Transparent
        Me._lblQtdInfra_0.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblQtdInfra.SetIndex(Me._lblQtdInfra_0, CType(0, Short))
        Me._lblQtdInfra_0.Location = New System.Drawing.Point(204, 156)
        Me._lblQtdInfra_0.Name = "_lblQtdInfra_0"
        Me._lblQtdInfra_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblQtdInfra_0.Size = New System.Drawing.Size(34, 13)
        Me._lblQtdInfra_0.TabIndex = 26
        Me._lblQtdInfra_0.Text = "9.999"
        Me._lblQtdInfra_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblQuantidade
        '
        Me.lblQuantidade.AutoSize = True
        Me.lblQuantidade.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantidade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQuantidade.Location = New System.Drawing.Point(178, 141)
        Me.lblQuantidade.Name = "lblQuantidade"
        Me.lblQuantidade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQuantidade.Size = New System.Drawing.Size(62, 13)
        Me.lblQuantidade.TabIndex = 25
        Me.lblQuantidade.Text = "Quantidade"
        '
        'lblTarifas
        '
        Me.lblTarifas.AutoSize = True
        Me.lblTarifas.BackColor = System.Drawing.Color.Transparent
        Me.lblTarifas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTarifas.Location = New System.Drawing.Point(0, 248)
        Me.lblTarifas.Name = "lblTarifas"
        Me.lblTarifas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTarifas.Size = New System.Drawing.Size(39, 13)
        Me.lblTarifas.TabIndex = 24
        Me.lblTarifas.Text = "Tarifas"
        '
        'lblInfracoes
        '
        Me.lblInfracoes.AutoSize = True
        Me.lblInfracoes.BackColor = System.Drawing.Color.Transparent
        Me.lblInfracoes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfracoes.Location = New System.Drawing.Point(0, 141)
        Me.lblInfracoes.Name = "lblInfracoes"
        Me.lblInfracoes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInfracoes.Size = New System.Drawing.Size(51, 13)
        Me.lblInfracoes.TabIndex = 19
        Me.lblInfracoes.Text = "Infrações"
        '
        '_lblMsgSeg_1
        '
        Me._lblMsgSeg_1.AutoSize = True
        Me._lblMsgSeg_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMsgSeg_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgSeg.SetIndex(Me._lblMsgSeg_1, CType(1, Short))
        Me._lblMsgSeg_1.Location = New System.Drawing.Point(94, 112)
        Me._lblMsgSeg_1.Name = "_lblMsgSeg_1"
        Me._lblMsgSeg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMsgSeg_1.Size = New System.Drawing.Size(39, 13)
        Me._lblMsgSeg_1.TabIndex = 18
        Me._lblMsgSeg_1.Text = "<Msg>"
        '
        '_lblMsgSeg_0
        '
        Me._lblMsgSeg_0.AutoSize = True
        Me._lblMsgSeg_0.BackColor = System.Drawing.Color.Transparent
        Me._lblMsgSeg_0.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgSeg.SetIndex(Me._lblMsgSeg_0, CType(0, Short))
        Me._lblMsgSeg_0.Location = New System.Drawing.Point(94, 97)
        Me._lblMsgSeg_0.Name = "_lblMsgSeg_0"
        Me._lblMsgSeg_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMsgSeg_0.Size = New System.Drawing.Size(39, 13)
        Me._lblMsgSeg_0.TabIndex = 17
        Me._lblMsgSeg_0.Text = "<Msg>"
        '
        'lblCategoria
        '
        Me.lblCategoria.AutoSize = True
        Me.lblCategoria.BackColor = System.Drawing.Color.Transparent
        Me.lblCategoria.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblCategoria.Location = New System.Drawing.Point(232, 83)
        Me.lblCategoria.Name = "lblCategoria"
        Me.lblCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCategoria.Size = New System.Drawing.Size(64, 13)
        Me.lblCategoria.TabIndex = 16
        Me.lblCategoria.Text = "<Categoria>"
        '
        '_lblExerSeg_1
        '
        Me._lblExerSeg_1.AutoSize = True
        Me._lblExerSeg_1.BackColor = System.Drawing.Color.Transparent
        Me._lblExerSeg_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerSeg.SetIndex(Me._lblExerSeg_1, CType(1, Short))
        Me._lblExerSeg_1.Location = New System.Drawing.Point(8, 112)
        Me._lblExerSeg_1.Name = "_lblExerSeg_1"
        Me._lblExerSeg_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerSeg_1.Size = New System.Drawing.Size(86, 13)
        Me._lblExerSeg_1.TabIndex = 15
        Me._lblExerSeg_1.Text = "Exercício <Ano>"
        '
        '_lblExerSeg_0
        '
        Me._lblExerSeg_0.AutoSize = True
        Me._lblExerSeg_0.BackColor = System.Drawing.Color.Transparent
        Me._lblExerSeg_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerSeg.SetIndex(Me._lblExerSeg_0, CType(0, Short))
        Me._lblExerSeg_0.Location = New System.Drawing.Point(8, 97)
        Me._lblExerSeg_0.Name = "_lblExerSeg_0"
        Me._lblExerSeg_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerSeg_0.Size = New System.Drawing.Size(86, 13)
        Me._lblExerSeg_0.TabIndex = 14
        Me._lblExerSeg_0.Text = "Exercício <Ano>"
        '
        'lblSeguro
        '
        Me.lblSeguro.AutoSize = True
        Me.lblSeguro.BackColor = System.Drawing.Color.Transparent
        Me.lblSeguro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSeguro.Location = New System.Drawing.Point(0, 83)
        Me.lblSeguro.Name = "lblSeguro"
        Me.lblSeguro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSeguro.Size = New System.Drawing.Size(80, 13)
        Me.lblSeguro.TabIndex = 13
        Me.lblSeguro.Text = "Seguro DPVAT"
        '
        'lblMsgLicencAtual
        '
        Me.lblMsgLicencAtual.AutoSize = True
        Me.lblMsgLicencAtual.BackColor = System.Drawing.Color.Transparent
        Me.lblMsgLicencAtual.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgLicencAtual.Location = New System.Drawing.Point(94, 68)
        Me.lblMsgLicencAtual.Name = "lblMsgLicencAtual"
        Me.lblMsgLicencAtual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsgLicencAtual.Size = New System.Drawing.Size(39, 13)
        Me.lblMsgLicencAtual.TabIndex = 12
        Me.lblMsgLicencAtual.Text = "<Msg>"
        '
        'lblExerLicencAtu
        '
        Me.lblExerLicencAtu.AutoSize = True
        Me.lblExerLicencAtu.BackColor = System.Drawing.Color.Transparent
        Me.lblExerLicencAtu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerLicencAtu.Location = New System.Drawing.Point(8, 68)
        Me.lblExerLicencAtu.Name = "lblExerLicencAtu"
        Me.lblExerLicencAtu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExerLicencAtu.Size = New System.Drawing.Size(86, 13)
        Me.lblExerLicencAtu.TabIndex = 11
        Me.lblExerLicencAtu.Text = "Exercício <Ano>"
        '
        'lblMsgLicenc
        '
        Me.lblMsgLicenc.AutoSize = True
        Me.lblMsgLicenc.BackColor = System.Drawing.Color.Transparent
        Me.lblMsgLicenc.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgLicenc.Location = New System.Drawing.Point(94, 53)
        Me.lblMsgLicenc.Name = "lblMsgLicenc"
        Me.lblMsgLicenc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsgLicenc.Size = New System.Drawing.Size(39, 13)
        Me.lblMsgLicenc.TabIndex = 10
        Me.lblMsgLicenc.Text = "<Msg>"
        '
        'lblLicenciamento
        '
        Me.lblLicenciamento.AutoSize = True
        Me.lblLicenciamento.BackColor = System.Drawing.Color.Transparent
        Me.lblLicenciamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLicenciamento.Location = New System.Drawing.Point(0, 53)
        Me.lblLicenciamento.Name = "lblLicenciamento"
        Me.lblLicenciamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLicenciamento.Size = New System.Drawing.Size(76, 13)
        Me.lblLicenciamento.TabIndex = 9
        Me.lblLicenciamento.Text = "Licenciamento"
        '
        'lblMsgAtuIPVA
        '
        Me.lblMsgAtuIPVA.AutoSize = True
        Me.lblMsgAtuIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblMsgAtuIPVA.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblMsgAtuIPVA.Location = New System.Drawing.Point(94, 13)
        Me.lblMsgAtuIPVA.Name = "lblMsgAtuIPVA"
        Me.lblMsgAtuIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsgAtuIPVA.Size = New System.Drawing.Size(39, 13)
        Me.lblMsgAtuIPVA.TabIndex = 8
        Me.lblMsgAtuIPVA.Text = "<Msg>"
        '
        '_lblExerAntSit_5
        '
        Me._lblExerAntSit_5.AutoSize = True
        Me._lblExerAntSit_5.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_5.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_5, CType(5, Short))
        Me._lblExerAntSit_5.Location = New System.Drawing.Point(326, 41)
        Me._lblExerAntSit_5.Name = "_lblExerAntSit_5"
        Me._lblExerAntSit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_5.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_5.TabIndex = 7
        Me._lblExerAntSit_5.Text = "<Ano> <Situacao>"
        '
        '_lblExerAntSit_2
        '
        Me._lblExerAntSit_2.AutoSize = True
        Me._lblExerAntSit_2.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_2, CType(2, Short))
        Me._lblExerAntSit_2.Location = New System.Drawing.Point(326, 28)
        Me._lblExerAntSit_2.Name = "_lblExerAntSit_2"
        Me._lblExerAntSit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_2.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_2.TabIndex = 6
        Me._lblExerAntSit_2.Text = "<Ano> <Situacao>"
        '
        '_lblExerAntSit_4
        '
        Me._lblExerAntSit_4.AutoSize = True
        Me._lblExerAntSit_4.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_4, CType(4, Short))
        Me._lblExerAntSit_4.Location = New System.Drawing.Point(223, 41)
        Me._lblExerAntSit_4.Name = "_lblExerAntSit_4"
        Me._lblExerAntSit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_4.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_4.TabIndex = 5
        Me._lblExerAntSit_4.Text = "<Ano> <Situacao>"
        '
        '_lblExerAntSit_1
        '
        Me._lblExerAntSit_1.AutoSize = True
        Me._lblExerAntSit_1.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_1, CType(1, Short))
        Me._lblExerAntSit_1.Location = New System.Drawing.Point(224, 28)
        Me._lblExerAntSit_1.Name = "_lblExerAntSit_1"
        Me._lblExerAntSit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_1.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_1.TabIndex = 4
        Me._lblExerAntSit_1.Text = "<Ano> <Situacao>"
        '
        '_lblExerAntSit_3
        '
        Me._lblExerAntSit_3.AutoSize = True
        Me._lblExerAntSit_3.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_3, CType(3, Short))
        Me._lblExerAntSit_3.Location = New System.Drawing.Point(121, 41)
        Me._lblExerAntSit_3.Name = "_lblExerAntSit_3"
        Me._lblExerAntSit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_3.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_3.TabIndex = 3
        Me._lblExerAntSit_3.Text = "<Ano> <Situacao>"
        '
        '_lblExerAntSit_0
        '
        Me._lblExerAntSit_0.AutoSize = True
        Me._lblExerAntSit_0.BackColor = System.Drawing.Color.Transparent
        Me._lblExerAntSit_0.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblExerAntSit.SetIndex(Me._lblExerAntSit_0, CType(0, Short))
        Me._lblExerAntSit_0.Location = New System.Drawing.Point(121, 28)
        Me._lblExerAntSit_0.Name = "_lblExerAntSit_0"
        Me._lblExerAntSit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblExerAntSit_0.Size = New System.Drawing.Size(95, 13)
        Me._lblExerAntSit_0.TabIndex = 2
        Me._lblExerAntSit_0.Text = "<Ano> <Situacao>"
        '
        'lblExerAtuIPVA
        '
        Me.lblExerAtuIPVA.AutoSize = True
        Me.lblExerAtuIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblExerAtuIPVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblExerAtuIPVA.Location = New System.Drawing.Point(8, 13)
        Me.lblExerAtuIPVA.Name = "lblExerAtuIPVA"
        Me.lblExerAtuIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExerAtuIPVA.Size = New System.Drawing.Size(86, 13)
        Me.lblExerAtuIPVA.TabIndex = 1
        Me.lblExerAtuIPVA.Text = "Exercício <Ano>"
        '
        'lblIPVA
        '
        Me.lblIPVA.AutoSize = True
        Me.lblIPVA.BackColor = System.Drawing.Color.Transparent
        Me.lblIPVA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIPVA.Location = New System.Drawing.Point(0, 0)
        Me.lblIPVA.Name = "lblIPVA"
        Me.lblIPVA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIPVA.Size = New System.Drawing.Size(31, 13)
        Me.lblIPVA.TabIndex = 0
        Me.lblIPVA.Text = "IPVA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(404, 304)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "__________________"
        '
        'VeiPagtos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstTarifas)
        Me.Controls.Add(Me.lblDebDeposito)
        Me.Controls.Add(Me.lblMsgDebito)
        Me.Controls.Add(Me.lblTotalDebitos)
        Me.Controls.Add(Me.lblPrazoJulg)
        Me.Controls.Add(Me._lblQtdInfra_5)
        Me.Controls.Add(Me._lblValInfra_5)
        Me.Controls.Add(Me._lblExerSeg_3)
        Me.Controls.Add(Me.lblExerAntIPVA)
        Me.Controls.Add(Me._lblExerSeg_2)
        Me.Controls.Add(Me._lblMsgSeg_2)
        Me.Controls.Add(Me._lblTotalSeg_2)
        Me.Controls.Add(Me.lblTotalGeral)
        Me.Controls.Add(Me._lblTotalInfra_1)
        Me.Controls.Add(Me._lblTotalSeg_1)
        Me.Controls.Add(Me._lblTotalSeg_0)
        Me.Controls.Add(Me.lblTotalLicenc)
        Me.Controls.Add(Me.lblTotalAntIPVA)
        Me.Controls.Add(Me.lblTotalAtuIPVA)
        Me.Controls.Add(Me.lblTotalPagar)
        Me.Controls.Add(Me._lblValInfra_4)
        Me.Controls.Add(Me._lblValInfra_2)
        Me.Controls.Add(Me._lblValInfra_1)
        Me.Controls.Add(Me._lblValInfra_0)
        Me.Controls.Add(Me.lblValor)
        Me.Controls.Add(Me._lblQtdInfra_4)
        Me.Controls.Add(Me._lblQtdInfra_2)
        Me.Controls.Add(Me._lblQtdInfra_1)
        Me.Controls.Add(Me._lblQtdInfra_0)
        Me.Controls.Add(Me.lblQuantidade)
        Me.Controls.Add(Me.lblTarifas)
        Me.Controls.Add(Me.lblVencidasNaoParc)
        Me.Controls.Add(Me.lblSuspensas)
        Me.Controls.Add(Me.lblAVencer)
        Me.Controls.Add(Me.lblPrazo)
        Me.Controls.Add(Me.lblInfracoes)
        Me.Controls.Add(Me._lblMsgSeg_1)
        Me.Controls.Add(Me._lblMsgSeg_0)
        Me.Controls.Add(Me.lblCategoria)
        Me.Controls.Add(Me._lblExerSeg_1)
        Me.Controls.Add(Me._lblExerSeg_0)
        Me.Controls.Add(Me.lblSeguro)
        Me.Controls.Add(Me.lblMsgLicencAtual)
        Me.Controls.Add(Me.lblExerLicencAtu)
        Me.Controls.Add(Me.lblMsgLicenc)
        Me.Controls.Add(Me.lblLicenciamento)
        Me.Controls.Add(Me.lblMsgAtuIPVA)
        Me.Controls.Add(Me._lblExerAntSit_5)
        Me.Controls.Add(Me._lblExerAntSit_2)
        Me.Controls.Add(Me._lblExerAntSit_4)
        Me.Controls.Add(Me._lblExerAntSit_1)
        Me.Controls.Add(Me._lblExerAntSit_3)
        Me.Controls.Add(Me._lblExerAntSit_0)
        Me.Controls.Add(Me.lblExerAtuIPVA)
        Me.Controls.Add(Me.lblIPVA)
        Me.Name = "VeiPagtos"
        Me.Size = New System.Drawing.Size(534, 338)
        CType(Me.lblExerAntSit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExerSeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMsgSeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblQtdInfra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalInfra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalSeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblValInfra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
End Namespace
