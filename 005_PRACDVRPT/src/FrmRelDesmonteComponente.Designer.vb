<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelDesmonteComponente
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
        Me.cbTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.PrOkCancelarAjuda1 = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.grpRelatorio = New System.Windows.Forms.GroupBox
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.grpRelatorio.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbTipoVeiculo
        '
        Me.cbTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoVeiculo.ColDelim = ";"
        Me.cbTipoVeiculo.DisplayMember = ""
        Me.cbTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbTipoVeiculo.LabelText = "Tipo de Veículo:"
        Me.cbTipoVeiculo.LeftControl = 100
        Me.cbTipoVeiculo.Location = New System.Drawing.Point(40, 28)
        Me.cbTipoVeiculo.MaxLength = 0
        Me.cbTipoVeiculo.Name = "cbTipoVeiculo"
        Me.cbTipoVeiculo.NomeChaveHistorico = ""
        Me.cbTipoVeiculo.ReadOnly = False
        Me.cbTipoVeiculo.Size = New System.Drawing.Size(251, 21)
        Me.cbTipoVeiculo.SomenteMaiusculas = False
        Me.cbTipoVeiculo.Sorted = False
        Me.cbTipoVeiculo.TabIndex = 0
        Me.cbTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.cbTipoVeiculo.ToolTipText = ""
        Me.cbTipoVeiculo.UsarHistorico = False
        Me.cbTipoVeiculo.ValueCol = 0
        Me.cbTipoVeiculo.ValueMember = ""
        '
        'PrOkCancelarAjuda1
        '
        Me.PrOkCancelarAjuda1.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda1.CancelarEnabled = True
        Me.PrOkCancelarAjuda1.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda1.FecharText = "Fechar"
        Me.PrOkCancelarAjuda1.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.MEDIO
        Me.PrOkCancelarAjuda1.Location = New System.Drawing.Point(114, 83)
        Me.PrOkCancelarAjuda1.Name = "PrOkCancelarAjuda1"
        Me.PrOkCancelarAjuda1.OKEnabled = True
        Me.PrOkCancelarAjuda1.OKText = "OK"
        Me.PrOkCancelarAjuda1.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda1.ReadOnly = False
        Me.PrOkCancelarAjuda1.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda1.TabIndex = 1
        Me.PrOkCancelarAjuda1.ToolTipText = ""
        '
        'grpRelatorio
        '
        Me.grpRelatorio.Controls.Add(Me.cbTipoVeiculo)
        Me.grpRelatorio.Location = New System.Drawing.Point(12, 7)
        Me.grpRelatorio.Name = "grpRelatorio"
        Me.grpRelatorio.Size = New System.Drawing.Size(340, 70)
        Me.grpRelatorio.TabIndex = 2
        Me.grpRelatorio.TabStop = False
        Me.grpRelatorio.Text = "Relatório"
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmRelDesmonteComponente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 115)
        Me.Controls.Add(Me.grpRelatorio)
        Me.Controls.Add(Me.PrOkCancelarAjuda1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRelDesmonteComponente"
        Me.Text = "Relatório dos Componentes Com Desmonte Obrigatório"
        Me.grpRelatorio.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents PrOkCancelarAjuda1 As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents grpRelatorio As System.Windows.Forms.GroupBox
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
