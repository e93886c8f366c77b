<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelApoio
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
        Me.components = New System.ComponentModel.Container
        Me.grpRelatorio = New System.Windows.Forms.GroupBox
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.txtNotaFiscal = New NorteNix.Controls.Gerais.prMask
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.grpRelatorio.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpRelatorio
        '
        Me.grpRelatorio.Controls.Add(Me.cbCredenciado)
        Me.grpRelatorio.Controls.Add(Me.txtNotaFiscal)
        Me.grpRelatorio.Location = New System.Drawing.Point(12, 7)
        Me.grpRelatorio.Name = "grpRelatorio"
        Me.grpRelatorio.Size = New System.Drawing.Size(340, 90)
        Me.grpRelatorio.TabIndex = 0
        Me.grpRelatorio.TabStop = False
        Me.grpRelatorio.Text = "Relatório"
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 100
        Me.cbCredenciado.Location = New System.Drawing.Point(40, 24)
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.Size = New System.Drawing.Size(251, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.TabIndex = 0
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.LabelText = "Nota Fiscal:"
        Me.txtNotaFiscal.LeftControl = 100
        Me.txtNotaFiscal.Location = New System.Drawing.Point(40, 54)
        Me.txtNotaFiscal.MaxLength = 20
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Size = New System.Drawing.Size(251, 20)
        Me.txtNotaFiscal.SomenteMaiusculas = True
        Me.txtNotaFiscal.TabIndex = 1
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(114, 103)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'FrmRelApoio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 135)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.grpRelatorio)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRelApoio"
        Me.Text = "Relatório de Apoio por Sucata"
        Me.grpRelatorio.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRelatorio As System.Windows.Forms.GroupBox
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNotaFiscal As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
