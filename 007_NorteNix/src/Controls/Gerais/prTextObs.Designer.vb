Namespace Controls.Gerais
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prTextObs
    Inherits prBaseControl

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
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents txtObservacao As NorteNix.Controls.Gerais.prMask
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.txtObservacao = New NorteNix.Controls.Gerais.prMask()
        Me.lblContador = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.cmdHelp.Location = New System.Drawing.Point(422, 0)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(21, 22)
        Me.cmdHelp.TabIndex = 1
        Me.cmdHelp.Text = "?"
        Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'txtObservacao
        '
        Me.txtObservacao.AcceptsReturn = False
        Me.txtObservacao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacao.CaracteresAceitos = ""
        Me.txtObservacao.CaracteresNaoAceitos = ""
        Me.txtObservacao.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtObservacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtObservacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.LabelText = "Observação:"
        Me.txtObservacao.LeftControl = 72
        Me.txtObservacao.Location = New System.Drawing.Point(0, 0)
        Me.txtObservacao.Mask = ""
        Me.txtObservacao.MaxLength = 100
        Me.txtObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObservacao.Multiline = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.NoBorderReadOnly = False
        Me.txtObservacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObservacao.ReadOnly = False
        Me.txtObservacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacao.SelTextNoFoco = False
        Me.txtObservacao.Size = New System.Drawing.Size(416, 45)
        Me.txtObservacao.SomenteMaiusculas = False
        Me.txtObservacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtObservacao.TabIndex = 0
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        '
        'lblContador
        '
        Me.lblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblContador.BackColor = System.Drawing.Color.Transparent
        Me.lblContador.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContador.ForeColor = System.Drawing.SystemColors.GrayText
        Me.lblContador.Location = New System.Drawing.Point(234, 48)
        Me.lblContador.Name = "lblContador"
        Me.lblContador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContador.Size = New System.Drawing.Size(182, 16)
        Me.lblContador.TabIndex = 3
        Me.lblContador.Text = "Restam 9999 caracteres"
        Me.lblContador.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'prTextObs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.txtObservacao)
        Me.Controls.Add(Me.lblContador)
        Me.Name = "prTextObs"
        Me.Size = New System.Drawing.Size(443, 64)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblContador As System.Windows.Forms.Label
End Class
End Namespace
