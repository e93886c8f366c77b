<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntrada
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

        Me.components = New System.ComponentModel.Container()
        Me.gbDados = New System.Windows.Forms.GroupBox()
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaFiscal = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarcaModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask()
        Me.txtAcoplado = New NorteNix.Controls.Gerais.prMask()
        Me.txtSituacaoPeca = New NorteNix.Controls.Gerais.prMask()
        Me.txtQuantidade = New NorteNix.Controls.Gerais.prMask()
        Me.txtObs = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.txtObs)
        Me.gbDados.Controls.Add(Me.txtQuantidade)
        Me.gbDados.Controls.Add(Me.txtSituacaoPeca)
        Me.gbDados.Controls.Add(Me.txtAcoplado)
        Me.gbDados.Controls.Add(Me.txtComponente)
        Me.gbDados.Controls.Add(Me.txtMarcaModelo)
        Me.gbDados.Controls.Add(Me.txtVeiculo)
        Me.gbDados.Controls.Add(Me.txtNotaFiscal)
        Me.gbDados.Controls.Add(Me.txtCredenciado)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 298)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'txtCredenciado
        '
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 130
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.ReadOnly = True
        Me.txtCredenciado.Location = New System.Drawing.Point(12, 18)
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.Size = New System.Drawing.Size(300, 20)
        Me.txtCredenciado.TabIndex = 0
        '
        'txtNotaFiscal
        '
        Me.txtNotaFiscal.LabelText = "Nota Fiscal:"
        Me.txtNotaFiscal.LeftControl = 130
        Me.txtNotaFiscal.MaxLength = 0
        Me.txtNotaFiscal.ReadOnly = True
        Me.txtNotaFiscal.Location = New System.Drawing.Point(12, 44)
        Me.txtNotaFiscal.Name = "txtNotaFiscal"
        Me.txtNotaFiscal.Size = New System.Drawing.Size(520, 20)
        Me.txtNotaFiscal.TabIndex = 1
        '
        'txtVeiculo
        '
        Me.txtVeiculo.LabelText = "Placa / Chassi:"
        Me.txtVeiculo.LeftControl = 130
        Me.txtVeiculo.MaxLength = 0
        Me.txtVeiculo.ReadOnly = True
        Me.txtVeiculo.Location = New System.Drawing.Point(12, 70)
        Me.txtVeiculo.Name = "txtVeiculo"
        Me.txtVeiculo.Size = New System.Drawing.Size(520, 20)
        Me.txtVeiculo.TabIndex = 2
        '
        'txtMarcaModelo
        '
        Me.txtMarcaModelo.LabelText = "Marca/Modelo/Ano:"
        Me.txtMarcaModelo.LeftControl = 130
        Me.txtMarcaModelo.MaxLength = 0
        Me.txtMarcaModelo.ReadOnly = True
        Me.txtMarcaModelo.Location = New System.Drawing.Point(12, 96)
        Me.txtMarcaModelo.Name = "txtMarcaModelo"
        Me.txtMarcaModelo.Size = New System.Drawing.Size(520, 20)
        Me.txtMarcaModelo.TabIndex = 3
        '
        'txtComponente
        '
        Me.txtComponente.LabelText = "Componente:"
        Me.txtComponente.LeftControl = 130
        Me.txtComponente.MaxLength = 0
        Me.txtComponente.ReadOnly = True
        Me.txtComponente.Location = New System.Drawing.Point(12, 122)
        Me.txtComponente.Name = "txtComponente"
        Me.txtComponente.Size = New System.Drawing.Size(520, 20)
        Me.txtComponente.TabIndex = 4
        '
        'txtAcoplado
        '
        Me.txtAcoplado.LabelText = "Acoplado:"
        Me.txtAcoplado.LeftControl = 130
        Me.txtAcoplado.MaxLength = 0
        Me.txtAcoplado.ReadOnly = True
        Me.txtAcoplado.Location = New System.Drawing.Point(12, 148)
        Me.txtAcoplado.Name = "txtAcoplado"
        Me.txtAcoplado.Size = New System.Drawing.Size(250, 20)
        Me.txtAcoplado.TabIndex = 5
        '
        'txtSituacaoPeca
        '
        Me.txtSituacaoPeca.LabelText = "Situação Peça:"
        Me.txtSituacaoPeca.LeftControl = 130
        Me.txtSituacaoPeca.MaxLength = 0
        Me.txtSituacaoPeca.ReadOnly = True
        Me.txtSituacaoPeca.Location = New System.Drawing.Point(12, 174)
        Me.txtSituacaoPeca.Name = "txtSituacaoPeca"
        Me.txtSituacaoPeca.Size = New System.Drawing.Size(300, 20)
        Me.txtSituacaoPeca.TabIndex = 6
        '
        'txtQuantidade
        '
        Me.txtQuantidade.LabelText = "Quantidade:"
        Me.txtQuantidade.LeftControl = 130
        Me.txtQuantidade.MaxLength = 6
        Me.txtQuantidade.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtQuantidade.Location = New System.Drawing.Point(12, 200)
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.Size = New System.Drawing.Size(200, 20)
        Me.txtQuantidade.TabIndex = 7
        '
        'txtObs
        '
        Me.txtObs.LabelText = "Observações:"
        Me.txtObs.LeftControl = 130
        Me.txtObs.MaxLength = 500
        Me.txtObs.Multiline = True
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.Location = New System.Drawing.Point(12, 226)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(520, 60)
        Me.txtObs.TabIndex = 8
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 310)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmEstoqueEntrada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 341)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEstoqueEntrada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estoque Entrada"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaFiscal As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarcaModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtAcoplado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSituacaoPeca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtQuantidade As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObs As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
