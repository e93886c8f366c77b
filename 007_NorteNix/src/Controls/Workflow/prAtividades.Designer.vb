Namespace Controls.Workflow
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prAtividades
    Inherits NorteNix.Controls.prBaseControl

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnEnviar = New NorteNix.Controls.Gerais.prButton
        Me.cboProximasAtividades = New NorteNix.Controls.Gerais.prCombo
        Me.SuspendLayout()
        '
        'btnEnviar
        '
        Me.btnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnviar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEnviar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnEnviar.Image = Nothing
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEnviar.Location = New System.Drawing.Point(353, 0)
        Me.btnEnviar.LockFormOnClick = False
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(75, 23)
        Me.btnEnviar.TabIndex = 1
        Me.btnEnviar.Text = "Enviar"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEnviar.ToolTipText = ""
        '
        'cboProximasAtividades
        '
        Me.cboProximasAtividades.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboProximasAtividades.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboProximasAtividades.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboProximasAtividades.ColDelim = ";"
        Me.cboProximasAtividades.DisplayMember = "nomeAtividade"
        Me.cboProximasAtividades.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProximasAtividades.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboProximasAtividades.LabelText = "Selecione uma atividade:"
        Me.cboProximasAtividades.LeftControl = 130
        Me.cboProximasAtividades.Location = New System.Drawing.Point(0, 1)
        Me.cboProximasAtividades.MaxLength = 0
        Me.cboProximasAtividades.Name = "cboProximasAtividades"
        Me.cboProximasAtividades.NomeChaveHistorico = ""
        Me.cboProximasAtividades.ReadOnly = False
        Me.cboProximasAtividades.Size = New System.Drawing.Size(351, 21)
        Me.cboProximasAtividades.SomenteMaiusculas = False
        Me.cboProximasAtividades.Sorted = False
        Me.cboProximasAtividades.TabIndex = 2
        Me.cboProximasAtividades.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboProximasAtividades.ToolTipText = ""
        Me.cboProximasAtividades.UsarHistorico = False
        Me.cboProximasAtividades.ValueCol = 0
        Me.cboProximasAtividades.ValueMember = "idAtividade"
        '
        'prAtividades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboProximasAtividades)
        Me.Controls.Add(Me.btnEnviar)
        Me.Name = "prAtividades"
        Me.Size = New System.Drawing.Size(428, 23)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEnviar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cboProximasAtividades As NorteNix.Controls.Gerais.prCombo

End Class
End Namespace
