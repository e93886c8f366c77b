<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLiberacaoManual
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
        Me.cboTipoLiberacao = New NorteNix.Controls.Gerais.prCombo()
        Me.txtPlacas = New NorteNix.Controls.Gerais.prMask()
        Me.btnPlacas = New System.Windows.Forms.Button()
        Me.cboPeca = New NorteNix.Controls.Gerais.prCombo()
        Me.txtCnpjDestinatario = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.dthVencimento = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtMotivo = New NorteNix.Controls.Gerais.prMask()
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.txtSituacao)
        Me.gbDados.Controls.Add(Me.txtMotivo)
        Me.gbDados.Controls.Add(Me.dthVencimento)
        Me.gbDados.Controls.Add(Me.txtCnpjDestinatario)
        Me.gbDados.Controls.Add(Me.cboPeca)
        Me.gbDados.Controls.Add(Me.btnPlacas)
        Me.gbDados.Controls.Add(Me.txtPlacas)
        Me.gbDados.Controls.Add(Me.cboTipoLiberacao)
        Me.gbDados.Controls.Add(Me.txtCredenciado)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 277)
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
        'cboTipoLiberacao
        '
        Me.cboTipoLiberacao.LabelText = "Tipo Liberação:"
        Me.cboTipoLiberacao.LeftControl = 130
        Me.cboTipoLiberacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoLiberacao.Location = New System.Drawing.Point(12, 44)
        Me.cboTipoLiberacao.Name = "cboTipoLiberacao"
        Me.cboTipoLiberacao.Size = New System.Drawing.Size(520, 21)
        Me.cboTipoLiberacao.TabIndex = 1
        '
        'txtPlacas
        '
        Me.txtPlacas.LabelText = "Placas:"
        Me.txtPlacas.LeftControl = 130
        Me.txtPlacas.MaxLength = 0
        Me.txtPlacas.Location = New System.Drawing.Point(12, 71)
        Me.txtPlacas.Name = "txtPlacas"
        Me.txtPlacas.Size = New System.Drawing.Size(430, 20)
        Me.txtPlacas.TabIndex = 2
        '
        'btnPlacas
        '
        Me.btnPlacas.Text = "Placas..."
        Me.btnPlacas.Location = New System.Drawing.Point(450, 71)
        Me.btnPlacas.Name = "btnPlacas"
        Me.btnPlacas.Size = New System.Drawing.Size(80, 23)
        Me.btnPlacas.TabIndex = 3
        '
        'cboPeca
        '
        Me.cboPeca.LabelText = "Peça:"
        Me.cboPeca.LeftControl = 130
        Me.cboPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeca.Location = New System.Drawing.Point(12, 100)
        Me.cboPeca.Name = "cboPeca"
        Me.cboPeca.Size = New System.Drawing.Size(520, 21)
        Me.cboPeca.TabIndex = 4
        '
        'txtCnpjDestinatario
        '
        Me.txtCnpjDestinatario.LabelText = "CNPJ Destinatário:"
        Me.txtCnpjDestinatario.LeftControl = 130
        Me.txtCnpjDestinatario.Location = New System.Drawing.Point(12, 127)
        Me.txtCnpjDestinatario.Name = "txtCnpjDestinatario"
        Me.txtCnpjDestinatario.Size = New System.Drawing.Size(280, 20)
        Me.txtCnpjDestinatario.TabIndex = 5
        '
        'dthVencimento
        '
        Me.dthVencimento.LabelText = "Vencimento:"
        Me.dthVencimento.LeftControl = 130
        Me.dthVencimento.Location = New System.Drawing.Point(12, 153)
        Me.dthVencimento.Name = "dthVencimento"
        Me.dthVencimento.Size = New System.Drawing.Size(210, 20)
        Me.dthVencimento.TabIndex = 6
        '
        'txtMotivo
        '
        Me.txtMotivo.LabelText = "Motivo:"
        Me.txtMotivo.LeftControl = 130
        Me.txtMotivo.MaxLength = 500
        Me.txtMotivo.Multiline = True
        Me.txtMotivo.SomenteMaiusculas = False
        Me.txtMotivo.Location = New System.Drawing.Point(12, 179)
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.Size = New System.Drawing.Size(520, 60)
        Me.txtMotivo.TabIndex = 7
        '
        'txtSituacao
        '
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 130
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.Visible = False
        Me.txtSituacao.Location = New System.Drawing.Point(12, 245)
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.Size = New System.Drawing.Size(300, 20)
        Me.txtSituacao.TabIndex = 8
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 289)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmLiberacaoManual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 320)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLiberacaoManual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Liberação Manual"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboTipoLiberacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtPlacas As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnPlacas As System.Windows.Forms.Button
    Friend WithEvents cboPeca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtCnpjDestinatario As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents dthVencimento As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtMotivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
