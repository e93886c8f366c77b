Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prProtocolo
    Inherits prBaseControl

    'Base overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtNro = New prMask()
        Me.cboTipo = New prCombo()
        Me.SuspendLayout()
        '
        'txtNro
        '
        Me.txtNro.AcceptsReturn = False
        Me.txtNro.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNro.CaracteresAceitos = ""
        Me.txtNro.CaracteresNaoAceitos = ""
        Me.txtNro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.LabelText = "Nº:"
        Me.txtNro.LeftControl = 30
        Me.txtNro.Location = New System.Drawing.Point(212, 0)
        Me.txtNro.Mask = ""
        Me.txtNro.MaxLength = 0
        Me.txtNro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNro.Multiline = False
        Me.txtNro.Name = "txtNro"
        Me.txtNro.NoBorderReadOnly = False
        Me.txtNro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNro.ReadOnly = False
        Me.txtNro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNro.SelTextNoFoco = False
        Me.txtNro.Size = New System.Drawing.Size(198, 20)
        Me.txtNro.SomenteMaiusculas = False
        Me.txtNro.TabelaCaracteres = prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNro.TabIndex = 5
        Me.txtNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNro.TextMask = ""
        Me.txtNro.Tipo = TipoDigitacao.QualquerCaracter
        Me.txtNro.ToolTipText = ""
        '
        'cboTipo
        '
        Me.cboTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTipo.ColDelim = "|"
        Me.cboTipo.DisplayMember = ""
        Me.cboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipo.LabelText = "Tipo de Protocolo:"
        Me.cboTipo.LeftControl = 100
        Me.cboTipo.Location = New System.Drawing.Point(0, 0)
        Me.cboTipo.MaxLength = 0
        Me.cboTipo.Name = "cboTipo"
        Me.cboTipo.NomeChaveHistorico = ""
        Me.cboTipo.ReadOnly = False
        Me.cboTipo.Size = New System.Drawing.Size(194, 21)
        Me.cboTipo.SomenteMaiusculas = False
        Me.cboTipo.Sorted = False
        Me.cboTipo.TabIndex = 4
        Me.cboTipo.Tipo = TipoDigitacao.QualquerCaracter
        Me.cboTipo.ToolTipText = ""
        Me.cboTipo.UsarHistorico = False
        Me.cboTipo.ValueCol = 0
        Me.cboTipo.ValueMember = ""
        '
        'prProtocolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtNro)
        Me.Controls.Add(Me.cboTipo)
        Me.Name = "prProtocolo"
        Me.Size = New System.Drawing.Size(410, 21)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboTipo As prCombo
    Friend WithEvents txtNro As prMask

End Class
End Namespace
