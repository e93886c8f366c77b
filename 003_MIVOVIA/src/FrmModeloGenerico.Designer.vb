<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmModeloGenerico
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
        Me.txtModeloGenerico = New NorteNix.Controls.Gerais.prMask
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.SuspendLayout()
        '
        'txtModeloGenerico
        '
        Me.txtModeloGenerico.AcceptsReturn = False
        Me.txtModeloGenerico.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtModeloGenerico.CaracteresAceitos = ""
        Me.txtModeloGenerico.CaracteresNaoAceitos = ""
        Me.txtModeloGenerico.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtModeloGenerico.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModeloGenerico.LabelText = "Modelo Genérico:"
        Me.txtModeloGenerico.LeftControl = 96
        Me.txtModeloGenerico.Location = New System.Drawing.Point(12, 12)
        Me.txtModeloGenerico.Mask = ""
        Me.txtModeloGenerico.MaxLength = 0
        Me.txtModeloGenerico.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtModeloGenerico.Multiline = False
        Me.txtModeloGenerico.Name = "txtModeloGenerico"
        Me.txtModeloGenerico.NoBorderReadOnly = False
        Me.txtModeloGenerico.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtModeloGenerico.ReadOnly = False
        Me.txtModeloGenerico.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtModeloGenerico.SelTextNoFoco = False
        Me.txtModeloGenerico.Size = New System.Drawing.Size(373, 20)
        Me.txtModeloGenerico.SomenteMaiusculas = True
        Me.txtModeloGenerico.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.txtModeloGenerico.TabIndex = 2
        Me.txtModeloGenerico.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModeloGenerico.TextMask = ""
        Me.txtModeloGenerico.Tipo = NorteNix.Controls.TipoDigitacao.Alfa
        Me.txtModeloGenerico.ToolTipText = ""
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Largura75
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(147, 43)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 3
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmModeloGenerico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(397, 75)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.txtModeloGenerico)
        Me.Name = "FrmModeloGenerico"
        Me.Text = "FrmModeloGenerico"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtModeloGenerico As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
