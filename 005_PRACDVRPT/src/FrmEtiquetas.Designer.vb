<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEtiquetas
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
        Me.grpEtiquetas = New System.Windows.Forms.GroupBox
        Me.rbImprimir = New System.Windows.Forms.RadioButton
        Me.pnlFormato = New System.Windows.Forms.Panel
        Me.rbFolha = New System.Windows.Forms.RadioButton
        Me.rbContinuo = New System.Windows.Forms.RadioButton
        Me.txtEtiquetaInicial = New NorteNix.Controls.Gerais.prMask
        Me.rbArquivo = New System.Windows.Forms.RadioButton
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.grpEtiquetas.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpEtiquetas
        '
        Me.grpEtiquetas.Controls.Add(Me.rbImprimir)
        Me.grpEtiquetas.Controls.Add(Me.pnlFormato)
        Me.grpEtiquetas.Controls.Add(Me.txtEtiquetaInicial)
        Me.grpEtiquetas.Controls.Add(Me.rbArquivo)
        Me.grpEtiquetas.Location = New System.Drawing.Point(12, 7)
        Me.grpEtiquetas.Name = "grpEtiquetas"
        Me.grpEtiquetas.Size = New System.Drawing.Size(340, 150)
        Me.grpEtiquetas.TabIndex = 0
        Me.grpEtiquetas.TabStop = False
        Me.grpEtiquetas.Text = "Etiquetas"
        '
        'rbImprimir
        '
        Me.rbImprimir.Checked = True
        Me.rbImprimir.Location = New System.Drawing.Point(16, 20)
        Me.rbImprimir.Name = "rbImprimir"
        Me.rbImprimir.Size = New System.Drawing.Size(200, 20)
        Me.rbImprimir.TabIndex = 0
        Me.rbImprimir.TabStop = True
        Me.rbImprimir.Text = "Imprimir etiquetas"
        '
        'pnlFormato
        '
        Me.pnlFormato.Controls.Add(Me.rbFolha)
        Me.pnlFormato.Controls.Add(Me.rbContinuo)
        Me.pnlFormato.Location = New System.Drawing.Point(30, 42)
        Me.pnlFormato.Name = "pnlFormato"
        Me.pnlFormato.Size = New System.Drawing.Size(300, 24)
        Me.pnlFormato.TabIndex = 1
        '
        'rbFolha
        '
        Me.rbFolha.Checked = True
        Me.rbFolha.Location = New System.Drawing.Point(6, 2)
        Me.rbFolha.Name = "rbFolha"
        Me.rbFolha.Size = New System.Drawing.Size(130, 20)
        Me.rbFolha.TabIndex = 0
        Me.rbFolha.TabStop = True
        Me.rbFolha.Text = "Folha A4"
        '
        'rbContinuo
        '
        Me.rbContinuo.Location = New System.Drawing.Point(140, 2)
        Me.rbContinuo.Name = "rbContinuo"
        Me.rbContinuo.Size = New System.Drawing.Size(150, 20)
        Me.rbContinuo.TabIndex = 1
        Me.rbContinuo.Text = "Formulário contínuo"
        '
        'txtEtiquetaInicial
        '
        Me.txtEtiquetaInicial.LabelText = "Etiqueta inicial:"
        Me.txtEtiquetaInicial.LeftControl = 100
        Me.txtEtiquetaInicial.Location = New System.Drawing.Point(36, 72)
        Me.txtEtiquetaInicial.MaxLength = 3
        Me.txtEtiquetaInicial.Name = "txtEtiquetaInicial"
        Me.txtEtiquetaInicial.Size = New System.Drawing.Size(150, 20)
        Me.txtEtiquetaInicial.TabIndex = 3
        Me.txtEtiquetaInicial.Text = "1"
        Me.txtEtiquetaInicial.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        '
        'rbArquivo
        '
        Me.rbArquivo.Location = New System.Drawing.Point(16, 112)
        Me.rbArquivo.Name = "rbArquivo"
        Me.rbArquivo.Size = New System.Drawing.Size(200, 20)
        Me.rbArquivo.TabIndex = 4
        Me.rbArquivo.Text = "Gerar arquivo (XML ou CSV)"
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(114, 163)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'FrmEtiquetas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 195)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.grpEtiquetas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEtiquetas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emissão de Etiquetas"
        Me.grpEtiquetas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpEtiquetas As System.Windows.Forms.GroupBox
    Friend WithEvents rbImprimir As System.Windows.Forms.RadioButton
    Friend WithEvents pnlFormato As System.Windows.Forms.Panel
    Friend WithEvents rbFolha As System.Windows.Forms.RadioButton
    Friend WithEvents rbContinuo As System.Windows.Forms.RadioButton
    Friend WithEvents txtEtiquetaInicial As NorteNix.Controls.Gerais.prMask
    Friend WithEvents rbArquivo As System.Windows.Forms.RadioButton
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
