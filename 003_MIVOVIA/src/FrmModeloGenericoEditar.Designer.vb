<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModeloGenericoEditar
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
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask()
        Me.txtModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtTipoVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.cboModeloGenerico = New NorteNix.Controls.Gerais.prCombo()
        Me.btnNovoModeloGenerico = New System.Windows.Forms.Button()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.btnNovoModeloGenerico)
        Me.gbDados.Controls.Add(Me.cboModeloGenerico)
        Me.gbDados.Controls.Add(Me.txtTipoVeiculo)
        Me.gbDados.Controls.Add(Me.txtModelo)
        Me.gbDados.Controls.Add(Me.txtMarca)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 131)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'txtMarca
        '
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 130
        Me.txtMarca.MaxLength = 0
        Me.txtMarca.ReadOnly = True
        Me.txtMarca.Location = New System.Drawing.Point(12, 18)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(520, 20)
        Me.txtMarca.TabIndex = 0
        '
        'txtModelo
        '
        Me.txtModelo.LabelText = "Modelo:"
        Me.txtModelo.LeftControl = 130
        Me.txtModelo.MaxLength = 0
        Me.txtModelo.ReadOnly = True
        Me.txtModelo.Location = New System.Drawing.Point(12, 44)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.Size = New System.Drawing.Size(520, 20)
        Me.txtModelo.TabIndex = 1
        '
        'txtTipoVeiculo
        '
        Me.txtTipoVeiculo.LabelText = "Tipo Veículo:"
        Me.txtTipoVeiculo.LeftControl = 130
        Me.txtTipoVeiculo.MaxLength = 0
        Me.txtTipoVeiculo.ReadOnly = True
        Me.txtTipoVeiculo.Location = New System.Drawing.Point(12, 70)
        Me.txtTipoVeiculo.Name = "txtTipoVeiculo"
        Me.txtTipoVeiculo.Size = New System.Drawing.Size(520, 20)
        Me.txtTipoVeiculo.TabIndex = 2
        '
        'cboModeloGenerico
        '
        Me.cboModeloGenerico.LabelText = "Modelo Genérico:"
        Me.cboModeloGenerico.LeftControl = 130
        Me.cboModeloGenerico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModeloGenerico.Location = New System.Drawing.Point(12, 96)
        Me.cboModeloGenerico.Name = "cboModeloGenerico"
        Me.cboModeloGenerico.Size = New System.Drawing.Size(430, 21)
        Me.cboModeloGenerico.TabIndex = 3
        '
        'btnNovoModeloGenerico
        '
        Me.btnNovoModeloGenerico.Text = "Novo..."
        Me.btnNovoModeloGenerico.Location = New System.Drawing.Point(450, 96)
        Me.btnNovoModeloGenerico.Name = "btnNovoModeloGenerico"
        Me.btnNovoModeloGenerico.Size = New System.Drawing.Size(80, 23)
        Me.btnNovoModeloGenerico.TabIndex = 4
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 143)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmModeloGenericoEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 174)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmModeloGenericoEditar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editar Modelo Genérico"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipoVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboModeloGenerico As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents btnNovoModeloGenerico As System.Windows.Forms.Button
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
