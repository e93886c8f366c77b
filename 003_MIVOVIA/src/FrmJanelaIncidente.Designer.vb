<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJanelaIncidente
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
        Me.txtNroIncidente = New NorteNix.Controls.Gerais.prMask()
        Me.txtDescricao = New NorteNix.Controls.Gerais.prMask()
        Me.dtOcorrencia = New NorteNix.Controls.Gerais.prDataHora()
        Me.dthInicial = New NorteNix.Controls.Gerais.prDataHora()
        Me.dthFinal = New NorteNix.Controls.Gerais.prDataHora()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.dthFinal)
        Me.gbDados.Controls.Add(Me.dthInicial)
        Me.gbDados.Controls.Add(Me.dtOcorrencia)
        Me.gbDados.Controls.Add(Me.txtDescricao)
        Me.gbDados.Controls.Add(Me.txtNroIncidente)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(544, 194)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'txtNroIncidente
        '
        Me.txtNroIncidente.LabelText = "Nro Incidente:"
        Me.txtNroIncidente.LeftControl = 130
        Me.txtNroIncidente.MaxLength = 10
        Me.txtNroIncidente.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNroIncidente.Location = New System.Drawing.Point(12, 18)
        Me.txtNroIncidente.Name = "txtNroIncidente"
        Me.txtNroIncidente.Size = New System.Drawing.Size(250, 20)
        Me.txtNroIncidente.TabIndex = 0
        '
        'txtDescricao
        '
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 130
        Me.txtDescricao.MaxLength = 500
        Me.txtDescricao.Multiline = True
        Me.txtDescricao.SomenteMaiusculas = False
        Me.txtDescricao.Location = New System.Drawing.Point(12, 44)
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(520, 60)
        Me.txtDescricao.TabIndex = 1
        '
        'dtOcorrencia
        '
        Me.dtOcorrencia.LabelText = "Data Ocorrência:"
        Me.dtOcorrencia.LeftControl = 130
        Me.dtOcorrencia.Location = New System.Drawing.Point(12, 110)
        Me.dtOcorrencia.Name = "dtOcorrencia"
        Me.dtOcorrencia.Size = New System.Drawing.Size(210, 20)
        Me.dtOcorrencia.TabIndex = 2
        '
        'dthInicial
        '
        Me.dthInicial.LabelText = "Data Início:"
        Me.dthInicial.LeftControl = 130
        Me.dthInicial.Location = New System.Drawing.Point(12, 136)
        Me.dthInicial.Name = "dthInicial"
        Me.dthInicial.Size = New System.Drawing.Size(210, 20)
        Me.dthInicial.TabIndex = 3
        '
        'dthFinal
        '
        Me.dthFinal.LabelText = "Data Fim:"
        Me.dthFinal.LeftControl = 130
        Me.dthFinal.Location = New System.Drawing.Point(12, 162)
        Me.dthFinal.Name = "dthFinal"
        Me.dthFinal.Size = New System.Drawing.Size(210, 20)
        Me.dthFinal.TabIndex = 4
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(314, 206)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'FrmJanelaIncidente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 237)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmJanelaIncidente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Janela de Incidente"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents txtNroIncidente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDescricao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dtOcorrencia As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dthInicial As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dthFinal As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
