Namespace Controls.Habilitacao
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HabCategoria
    Inherits NorteNix.Controls.Habilitacao.BaseHab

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

    Friend WithEvents cboCategoria As NorteNix.Controls.Gerais.prCombo
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboCategoria = New NorteNix.Controls.Gerais.prCombo()
        Me.SuspendLayout()
        '
        'cboCategoria
        '
        Me.cboCategoria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

        Me.cboCategoria.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCategoria.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCategoria.ColDelim = ";"
        Me.cboCategoria.DisplayMember = ""
        Me.cboCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboCategoria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCategoria.LabelText = "Categoria:"
        Me.cboCategoria.LeftControl = 54
        Me.cboCategoria.Location = New System.Drawing.Point(0, 0)
        Me.cboCategoria.MaxLength = 0
        Me.cboCategoria.Name = "cboCategoria"
        Me.cboCategoria.NomeChaveHistorico = ""
        Me.cboCategoria.ReadOnly = False
        Me.cboCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCategoria.Size = New System.Drawing.Size(113, 21)
        Me.cboCategoria.SomenteMaiusculas = False
        Me.cboCategoria.Sorted = False
        Me.cboCategoria.TabIndex = 1
        Me.cboCategoria.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboCategoria.ToolTipText = ""
        Me.cboCategoria.UsarHistorico = False
        Me.cboCategoria.ValueCol = 0
        Me.cboCategoria.ValueMember = ""
        '
        'HabCategoria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.Controls.Add(Me.cboCategoria)
        Me.MaximumSize = New System.Drawing.Size(0, 21)
        Me.MinimumSize = New System.Drawing.Size(113, 21)
        Me.Name = "HabCategoria"
        Me.Size = New System.Drawing.Size(113, 21)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
