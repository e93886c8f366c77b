<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelOrdenacaoComponentes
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
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gppTipoVeiculo = New System.Windows.Forms.GroupBox
        Me.cbTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gppTipoVeiculo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Padrao2
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(114, 83)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.HorizontalInferiorDireito
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 2
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gppTipoVeiculo
        '
        Me.gppTipoVeiculo.Controls.Add(Me.cbTipoVeiculo)
        Me.gppTipoVeiculo.Location = New System.Drawing.Point(12, 7)
        Me.gppTipoVeiculo.Name = "gppTipoVeiculo"
        Me.gppTipoVeiculo.Size = New System.Drawing.Size(340, 67)
        Me.gppTipoVeiculo.TabIndex = 3
        Me.gppTipoVeiculo.TabStop = False
        Me.gppTipoVeiculo.Text = "Relatório"
        '
        'cbTipoVeiculo
        '
        Me.cbTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cbTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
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
        Me.cbTipoVeiculo.SomenteMaiusculas = True
        Me.cbTipoVeiculo.Sorted = True
        Me.cbTipoVeiculo.TabIndex = 9
        Me.cbTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbTipoVeiculo.ToolTipText = ""
        Me.cbTipoVeiculo.UsarHistorico = False
        Me.cbTipoVeiculo.ValueCol = CType(0, Short)
        Me.cbTipoVeiculo.ValueMember = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmRelOrdenacaoComponentes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 115)
        Me.Controls.Add(Me.gppTipoVeiculo)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmRelOrdenacaoComponentes"
        Me.Text = "Relatório de Ordenação de Componentes"
        Me.gppTipoVeiculo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gppTipoVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents cbTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
