Namespace Controls.Infracoes
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class SitLocalizaOrgao
    Inherits NorteNix.Controls.Infracoes.BaseSit

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Private WithEvents cboOrgao As SitLocalizaOrgao.ComboOrgao
    Friend WithEvents lblNomeOrgao As System.Windows.Forms.Label
    Friend WithEvents cmdLocalizar As NorteNix.Controls.Gerais.prButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SitLocalizaOrgao))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cboOrgao = New SitLocalizaOrgao.ComboOrgao()
        Me.cmdLocalizar = New NorteNix.Controls.Gerais.prButton()
        Me.lblNomeOrgao = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 120
        '
        'cboOrgao
        '
        Me.cboOrgao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboOrgao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboOrgao.ColDelim = ";"
        Me.cboOrgao.DisplayMember = ""
        Me.cboOrgao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboOrgao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboOrgao.LabelText = ""
        Me.cboOrgao.LeftControl = 0
        Me.cboOrgao.Location = New System.Drawing.Point(0, 0)
        Me.cboOrgao.MaxLength = 0
        Me.cboOrgao.Name = "cboOrgao"
        Me.cboOrgao.NomeChaveHistorico = ""
        Me.cboOrgao.ReadOnly = False
        Me.cboOrgao.Size = New System.Drawing.Size(64, 21)
        Me.cboOrgao.SomenteMaiusculas = False
        Me.cboOrgao.Sorted = False
        Me.cboOrgao.TabIndex = 0
        Me.cboOrgao.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.cboOrgao.ToolTipText = ""
        Me.cboOrgao.UsarHistorico = True
        Me.cboOrgao.ValueCol = 0
        Me.cboOrgao.ValueMember = ""
        '
        'cmdLocalizar
        '
        Me.cmdLocalizar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdLocalizar.Image = CType(resources.GetObject("cmdLocalizar.Image"), System.Drawing.Image)
        Me.cmdLocalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdLocalizar.Location = New System.Drawing.Point(64, 0)
        Me.cmdLocalizar.LockFormOnClick = False
        Me.cmdLocalizar.Name = "cmdLocalizar"
        Me.cmdLocalizar.Size = New System.Drawing.Size(25, 21)
        Me.cmdLocalizar.TabIndex = 2
        Me.cmdLocalizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblNomeOrgao
        '
        Me.lblNomeOrgao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomeOrgao.AutoSize = True
        Me.lblNomeOrgao.Location = New System.Drawing.Point(94, 0)
        Me.lblNomeOrgao.MaximumSize = New System.Drawing.Size(293, 0)
        Me.lblNomeOrgao.Name = "lblNomeOrgao"
        Me.lblNomeOrgao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNomeOrgao.Size = New System.Drawing.Size(189, 26)
        Me.lblNomeOrgao.TabIndex = 3
        Me.lblNomeOrgao.Text = "XX XXXXXX XXX XXX XXXXXXXXXXXXXXXXXXXXXXXXXX"
        '
        'SitLocalizaOrgao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.cboOrgao)
        Me.Controls.Add(Me.cmdLocalizar)
        Me.Controls.Add(Me.lblNomeOrgao)
        Me.Name = "SitLocalizaOrgao"
        Me.Size = New System.Drawing.Size(390, 27)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
