<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSubGrupo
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
        Me.cboGrupo = New NorteNix.Controls.Gerais.prCombo()
        Me.txtNomeSubgrupo = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.txtNomeSubgrupo)
        Me.gbDados.Controls.Add(Me.cboGrupo)
        Me.gbDados.Controls.Add(Me.txtCodigo)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 103)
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
        'cboGrupo
        '
        Me.cboGrupo.LabelText = "Grupo:"
        Me.cboGrupo.LeftControl = 130
        Me.cboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGrupo.Location = New System.Drawing.Point(12, 44)
        Me.cboGrupo.Name = "cboGrupo"
        Me.cboGrupo.Size = New System.Drawing.Size(520, 21)
        Me.cboGrupo.TabIndex = 1
        '
        'txtNomeSubgrupo
        '
        Me.txtNomeSubgrupo.LabelText = "Nome Subgrupo:"
        Me.txtNomeSubgrupo.LeftControl = 130
        Me.txtNomeSubgrupo.MaxLength = 100
        Me.txtNomeSubgrupo.Location = New System.Drawing.Point(12, 71)
        Me.txtNomeSubgrupo.Name = "txtNomeSubgrupo"
        Me.txtNomeSubgrupo.Size = New System.Drawing.Size(520, 20)
        Me.txtNomeSubgrupo.TabIndex = 2
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 115)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmSubGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 146)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSubGrupo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subgrupo"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboGrupo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNomeSubgrupo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
