<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponentePassivo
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
        Me.chkCodBarras = New System.Windows.Forms.CheckBox
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.CdvComponentePassivo = New SELTETOR.CdvTVGComponentePassivo
        Me.pnlBotoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkCodBarras
        '
        Me.chkCodBarras.AutoSize = True
        Me.chkCodBarras.Location = New System.Drawing.Point(12, 4)
        Me.chkCodBarras.Name = "chkCodBarras"
        Me.chkCodBarras.Size = New System.Drawing.Size(185, 17)
        Me.chkCodBarras.TabIndex = 1
        Me.chkCodBarras.Text = "Utilizar leitora de código de barras"
        Me.chkCodBarras.UseVisualStyleBackColor = True
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBotoes.Controls.Add(Me.PrOkCancelarAjuda)
        Me.pnlBotoes.Controls.Add(Me.btnAdicionar)
        Me.pnlBotoes.Controls.Add(Me.btnRemover)
        Me.pnlBotoes.Controls.Add(Me.btnLimpar)
        Me.pnlBotoes.Location = New System.Drawing.Point(659, 4)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(86, 340)
        Me.pnlBotoes.TabIndex = 2
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Pequeno
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(3, 11)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Salvar"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 0
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'btnAdicionar
        '
        Me.btnAdicionar.Location = New System.Drawing.Point(3, 182)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(75, 23)
        Me.btnAdicionar.TabIndex = 1
        Me.btnAdicionar.Text = "Adicionar"
        '
        'btnRemover
        '
        Me.btnRemover.Enabled = False
        Me.btnRemover.Location = New System.Drawing.Point(3, 211)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 2
        Me.btnRemover.Text = "Remover"
        '
        'btnLimpar
        '
        Me.btnLimpar.Location = New System.Drawing.Point(3, 240)
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 3
        Me.btnLimpar.Text = "Limpar"
        '
        'CdvComponentePassivo
        '
        Me.CdvComponentePassivo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CdvComponentePassivo.Location = New System.Drawing.Point(12, 27)
        Me.CdvComponentePassivo.MinimumSize = New System.Drawing.Size(590, 0)
        Me.CdvComponentePassivo.Name = "CdvComponentePassivo"
        Me.CdvComponentePassivo.Size = New System.Drawing.Size(641, 317)
        Me.CdvComponentePassivo.TabIndex = 0
        '
        'FrmComponentePassivo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 350)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Controls.Add(Me.chkCodBarras)
        Me.Controls.Add(Me.CdvComponentePassivo)
        Me.Name = "FrmComponentePassivo"
        Me.Text = "Entrada de Componentes Passivos"
        Me.pnlBotoes.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkCodBarras As System.Windows.Forms.CheckBox
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents CdvComponentePassivo As SELTETOR.CdvTVGComponentePassivo
End Class
