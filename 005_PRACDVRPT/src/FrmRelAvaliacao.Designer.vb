<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelAvaliacao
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
        Me.grpLaudo = New System.Windows.Forms.GroupBox
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.rbNotaFiscal = New System.Windows.Forms.RadioButton
        Me.CdvNotaFiscalPesquisa = New SELTETOR.CdvNotaFiscalPesquisa
        Me.rbSucata = New System.Windows.Forms.RadioButton
        Me.txtPlaca = New NorteNix.Controls.Gerais.prMask
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.grpLaudo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpLaudo
        '
        Me.grpLaudo.Controls.Add(Me.cbCredenciado)
        Me.grpLaudo.Controls.Add(Me.rbNotaFiscal)
        Me.grpLaudo.Controls.Add(Me.CdvNotaFiscalPesquisa)
        Me.grpLaudo.Controls.Add(Me.rbSucata)
        Me.grpLaudo.Controls.Add(Me.txtPlaca)
        Me.grpLaudo.Location = New System.Drawing.Point(12, 7)
        Me.grpLaudo.Name = "grpLaudo"
        Me.grpLaudo.Size = New System.Drawing.Size(696, 165)
        Me.grpLaudo.TabIndex = 0
        Me.grpLaudo.TabStop = False
        Me.grpLaudo.Text = "Laudo"
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 100
        Me.cbCredenciado.Location = New System.Drawing.Point(16, 20)
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.Size = New System.Drawing.Size(251, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.TabIndex = 0
        '
        'rbNotaFiscal
        '
        Me.rbNotaFiscal.Checked = True
        Me.rbNotaFiscal.Location = New System.Drawing.Point(16, 50)
        Me.rbNotaFiscal.Name = "rbNotaFiscal"
        Me.rbNotaFiscal.Size = New System.Drawing.Size(200, 20)
        Me.rbNotaFiscal.TabIndex = 1
        Me.rbNotaFiscal.TabStop = True
        Me.rbNotaFiscal.Text = "Por Nota Fiscal de Entrada"
        '
        'CdvNotaFiscalPesquisa
        '
        Me.CdvNotaFiscalPesquisa.Location = New System.Drawing.Point(16, 72)
        Me.CdvNotaFiscalPesquisa.Name = "CdvNotaFiscalPesquisa"
        Me.CdvNotaFiscalPesquisa.Size = New System.Drawing.Size(662, 46)
        Me.CdvNotaFiscalPesquisa.TabIndex = 2
        '
        'rbSucata
        '
        Me.rbSucata.Location = New System.Drawing.Point(16, 130)
        Me.rbSucata.Name = "rbSucata"
        Me.rbSucata.Size = New System.Drawing.Size(120, 20)
        Me.rbSucata.TabIndex = 3
        Me.rbSucata.Text = "Por Sucata"
        '
        'txtPlaca
        '
        Me.txtPlaca.Enabled = False
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = 50
        Me.txtPlaca.Location = New System.Drawing.Point(140, 130)
        Me.txtPlaca.MaxLength = 7
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Size = New System.Drawing.Size(150, 20)
        Me.txtPlaca.SomenteMaiusculas = True
        Me.txtPlaca.TabIndex = 4
        Me.txtPlaca.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(470, 178)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        '
        'FrmRelAvaliacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 210)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.Controls.Add(Me.grpLaudo)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRelAvaliacao"
        Me.Text = "Laudo de Avaliação de Estoque"
        Me.grpLaudo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpLaudo As System.Windows.Forms.GroupBox
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents rbNotaFiscal As System.Windows.Forms.RadioButton
    Friend WithEvents CdvNotaFiscalPesquisa As SELTETOR.CdvNotaFiscalPesquisa
    Friend WithEvents rbSucata As System.Windows.Forms.RadioButton
    Friend WithEvents txtPlaca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
