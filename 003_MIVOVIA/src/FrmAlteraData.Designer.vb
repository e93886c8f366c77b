<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAlteraData
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMensagem = New System.Windows.Forms.Panel()
        Me.txtDataBloqueio = New NorteNix.Controls.Gerais.prDataHora()
        Me.lblMensagem = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnConfirmar = New System.Windows.Forms.Button()
        Me.pnlBotoes = New System.Windows.Forms.Panel()
        Me.pnlMensagem.SuspendLayout()
        Me.pnlBotoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMensagem
        '
        Me.pnlMensagem.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlMensagem.Controls.Add(Me.txtDataBloqueio)
        Me.pnlMensagem.Controls.Add(Me.lblMensagem)
        Me.pnlMensagem.Location = New System.Drawing.Point(1, 1)
        Me.pnlMensagem.Name = "pnlMensagem"
        Me.pnlMensagem.Size = New System.Drawing.Size(416, 59)
        Me.pnlMensagem.TabIndex = 1
        '
        'txtDataBloqueio
        '
        Me.txtDataBloqueio.AutoTab = False
        Me.txtDataBloqueio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataBloqueio.DataMaxima = ""
        Me.txtDataBloqueio.DataMinima = ""
        Me.txtDataBloqueio.ExibeCalendario = True
        Me.txtDataBloqueio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDataBloqueio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataBloqueio.LabelText = ""
        Me.txtDataBloqueio.LeftControl = 0
        Me.txtDataBloqueio.Location = New System.Drawing.Point(303, 15)
        Me.txtDataBloqueio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataBloqueio.Name = "txtDataBloqueio"
        Me.txtDataBloqueio.NoBorderReadOnly = False
        Me.txtDataBloqueio.Obrigatorio = False
        Me.txtDataBloqueio.ReadOnly = False
        Me.txtDataBloqueio.SelTextNoFoco = False
        Me.txtDataBloqueio.Size = New System.Drawing.Size(107, 20)
        Me.txtDataBloqueio.TabIndex = 1
        Me.txtDataBloqueio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataBloqueio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data_Barra_Extenso
        Me.txtDataBloqueio.ToolTipText = ""
        '
        'lblMensagem
        '
        Me.lblMensagem.Location = New System.Drawing.Point(11, 2)
        Me.lblMensagem.Name = "lblMensagem"
        Me.lblMensagem.Size = New System.Drawing.Size(395, 47)
        Me.lblMensagem.TabIndex = 0
        Me.lblMensagem.Text = "Nova Data de Bloqueio para os credenciados selecionados:"
        Me.lblMensagem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(335, 7)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnConfirmar
        '
        Me.btnConfirmar.Location = New System.Drawing.Point(254, 7)
        Me.btnConfirmar.Name = "btnConfirmar"
        Me.btnConfirmar.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirmar.TabIndex = 2
        Me.btnConfirmar.Text = "Confirmar"
        Me.btnConfirmar.UseVisualStyleBackColor = True
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Controls.Add(Me.btnConfirmar)
        Me.pnlBotoes.Controls.Add(Me.btnCancelar)
        Me.pnlBotoes.Location = New System.Drawing.Point(1, 59)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(416, 35)
        Me.pnlBotoes.TabIndex = 2
        '
        'FrmAlteraDtBloqueio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(418, 95)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.pnlMensagem)
        Me.Name = "FrmAlteraDtBloqueio"
        Me.Text = "Alterar Data de Bloqueio"
        Me.pnlMensagem.ResumeLayout(False)
        Me.pnlBotoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMensagem As System.Windows.Forms.Panel
    Friend WithEvents lblMensagem As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnConfirmar As System.Windows.Forms.Button
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents txtDataBloqueio As NorteNix.Controls.Gerais.prDataHora
End Class
