<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMarca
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
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask()
        Me.cboAgrupador = New NorteNix.Controls.Gerais.prCombo()
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.txtSituacao)
        Me.gbDados.Controls.Add(Me.cboAgrupador)
        Me.gbDados.Controls.Add(Me.txtMarca)
        Me.gbDados.Controls.Add(Me.txtCodigo)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 129)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'txtCodigo
        '
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 130
        Me.txtCodigo.MaxLength = 0
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.Location = New System.Drawing.Point(12, 18)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(200, 20)
        Me.txtCodigo.TabIndex = 0
        '
        'txtMarca
        '
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 130
        Me.txtMarca.MaxLength = 100
        Me.txtMarca.Location = New System.Drawing.Point(12, 44)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.Size = New System.Drawing.Size(520, 20)
        Me.txtMarca.TabIndex = 1
        '
        'cboAgrupador
        '
        Me.cboAgrupador.LabelText = "Agrupador Site:"
        Me.cboAgrupador.LeftControl = 130
        Me.cboAgrupador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgrupador.Location = New System.Drawing.Point(12, 70)
        Me.cboAgrupador.Name = "cboAgrupador"
        Me.cboAgrupador.Size = New System.Drawing.Size(520, 21)
        Me.cboAgrupador.TabIndex = 2
        '
        'txtSituacao
        '
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 130
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.Location = New System.Drawing.Point(12, 97)
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.Size = New System.Drawing.Size(250, 20)
        Me.txtSituacao.TabIndex = 3
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 141)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmMarca
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 172)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMarca"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Marca"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboAgrupador As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
