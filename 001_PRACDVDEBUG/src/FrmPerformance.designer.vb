<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPerformance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.prPlaca = New NorteNix.Controls.Veiculos.VeiPlaca
        Me.btnIniciar = New NorteNix.Controls.Gerais.prButton
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.chkMarcaModelo = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'prPlaca
        '
        Me.prPlaca.Estrangeira = False
        Me.prPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prPlaca.LabelText = "Placa:"
        Me.prPlaca.LeftControl = 50
        Me.prPlaca.Location = New System.Drawing.Point(12, 12)
        Me.prPlaca.Name = "prPlaca"
        Me.prPlaca.ReadOnly = False
        Me.prPlaca.Size = New System.Drawing.Size(165, 21)
        Me.prPlaca.TabIndex = 0
        Me.prPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Placa
        Me.prPlaca.ToolTipText = ""
        '
        'btnIniciar
        '
        Me.btnIniciar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnIniciar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnIniciar.Image = Nothing
        Me.btnIniciar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnIniciar.Location = New System.Drawing.Point(183, 12)
        Me.btnIniciar.LockFormOnClick = False
        Me.btnIniciar.Name = "btnIniciar"
        Me.btnIniciar.Size = New System.Drawing.Size(75, 21)
        Me.btnIniciar.TabIndex = 1
        Me.btnIniciar.Text = "Iniciar"
        Me.btnIniciar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnIniciar.ToolTipText = ""
        '
        'txtResult
        '
        Me.txtResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtResult.Location = New System.Drawing.Point(12, 62)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(391, 240)
        Me.txtResult.TabIndex = 2
        '
        'chkMarcaModelo
        '
        Me.chkMarcaModelo.AutoSize = True
        Me.chkMarcaModelo.Location = New System.Drawing.Point(12, 39)
        Me.chkMarcaModelo.Name = "chkMarcaModelo"
        Me.chkMarcaModelo.Size = New System.Drawing.Size(227, 17)
        Me.chkMarcaModelo.TabIndex = 3
        Me.chkMarcaModelo.Text = "Pesquisar Informações de Marca / Modelo"
        Me.chkMarcaModelo.UseVisualStyleBackColor = True
        '
        'FrmPerformance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(415, 317)
        Me.Controls.Add(Me.chkMarcaModelo)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.btnIniciar)
        Me.Controls.Add(Me.prPlaca)
        Me.Name = "FrmPerformance"
        Me.Text = "FrmPerformance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents prPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents btnIniciar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents chkMarcaModelo As System.Windows.Forms.CheckBox
End Class
