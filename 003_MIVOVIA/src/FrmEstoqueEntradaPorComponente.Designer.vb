<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaPorComponente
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
    Me.btnRemover = New NorteNix.Controls.Gerais.prButton
    Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
    Me.btnCopiar = New NorteNix.Controls.Gerais.prButton
    Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
    Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
    Me.btnSalvarFechar = New NorteNix.Controls.Gerais.prButton
    Me.btnSalvar = New NorteNix.Controls.Gerais.prButton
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
    Me.pnlBotoes.Controls.Add(Me.btnRemover)
    Me.pnlBotoes.Controls.Add(Me.btnLimpar)
    Me.pnlBotoes.Controls.Add(Me.btnCopiar)
    Me.pnlBotoes.Controls.Add(Me.btnAdicionar)
    Me.pnlBotoes.Controls.Add(Me.PrOkCancelarAjuda)
    Me.pnlBotoes.Controls.Add(Me.btnSalvarFechar)
    Me.pnlBotoes.Controls.Add(Me.btnSalvar)
    Me.pnlBotoes.Location = New System.Drawing.Point(659, 4)
    Me.pnlBotoes.Name = "pnlBotoes"
    Me.pnlBotoes.Size = New System.Drawing.Size(86, 340)
    Me.pnlBotoes.TabIndex = 6
    '
    'btnRemover
    '
    Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnRemover.Enabled = false
    Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnRemover.Image = Nothing
    Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnRemover.Location = New System.Drawing.Point(3, 240)
    Me.btnRemover.LockFormOnClick = false
    Me.btnRemover.Name = "btnRemover"
    Me.btnRemover.Size = New System.Drawing.Size(75, 23)
    Me.btnRemover.TabIndex = 4
    Me.btnRemover.Text = "Remover"
    Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnRemover.ToolTipText = ""
    '
    'btnLimpar
    '
    Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnLimpar.Image = Nothing
    Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnLimpar.Location = New System.Drawing.Point(3, 269)
    Me.btnLimpar.LockFormOnClick = false
    Me.btnLimpar.Name = "btnLimpar"
    Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
    Me.btnLimpar.TabIndex = 3
    Me.btnLimpar.Text = "Limpar"
    Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnLimpar.ToolTipText = ""
    '
    'btnCopiar
    '
    Me.btnCopiar.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnCopiar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnCopiar.Image = Nothing
    Me.btnCopiar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnCopiar.Location = New System.Drawing.Point(3, 211)
    Me.btnCopiar.LockFormOnClick = false
    Me.btnCopiar.Name = "btnCopiar"
    Me.btnCopiar.Size = New System.Drawing.Size(75, 23)
    Me.btnCopiar.TabIndex = 5
    Me.btnCopiar.Text = "Copiar Linha"
    Me.btnCopiar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnCopiar.ToolTipText = ""
    '
    'btnAdicionar
    '
    Me.btnAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnAdicionar.Image = Nothing
    Me.btnAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnAdicionar.Location = New System.Drawing.Point(3, 182)
    Me.btnAdicionar.LockFormOnClick = false
    Me.btnAdicionar.Name = "btnAdicionar"
    Me.btnAdicionar.Size = New System.Drawing.Size(75, 23)
    Me.btnAdicionar.TabIndex = 5
    Me.btnAdicionar.Text = "Adicionar"
    Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnAdicionar.ToolTipText = ""
    '
    'PrOkCancelarAjuda
    '
    Me.PrOkCancelarAjuda.BotaoImprimirVisible = false
    Me.PrOkCancelarAjuda.CancelarEnabled = true
    Me.PrOkCancelarAjuda.CancelarText = "Fechar"
    Me.PrOkCancelarAjuda.FecharText = "Fechar"
    Me.PrOkCancelarAjuda.LarguraBotoes = CType(75, NorteNix.Util.Enumeradores.LarguraBotoes)
    Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(3, 11)
    Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
    Me.PrOkCancelarAjuda.OKEnabled = true
    Me.PrOkCancelarAjuda.OKText = "OK"
    Me.PrOkCancelarAjuda.Orientacao = CType(0, NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes)
    Me.PrOkCancelarAjuda.ReadOnly = false
    Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
    Me.PrOkCancelarAjuda.TabIndex = 0
    Me.PrOkCancelarAjuda.ToolTipText = ""
    '
    'btnSalvarFechar
    '
    Me.btnSalvarFechar.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnSalvarFechar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnSalvarFechar.Image = Nothing
    Me.btnSalvarFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnSalvarFechar.Location = New System.Drawing.Point(3, 113)
    Me.btnSalvarFechar.LockFormOnClick = false
    Me.btnSalvarFechar.Name = "btnSalvarFechar"
    Me.btnSalvarFechar.Size = New System.Drawing.Size(75, 34)
    Me.btnSalvarFechar.TabIndex = 2
    Me.btnSalvarFechar.Text = "Salvar e Fechar"
    Me.btnSalvarFechar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnSalvarFechar.ToolTipText = ""
    '
    'btnSalvar
    '
    Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
    Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
    Me.btnSalvar.Image = Nothing
    Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnSalvar.Location = New System.Drawing.Point(3, 153)
    Me.btnSalvar.LockFormOnClick = false
    Me.btnSalvar.Name = "btnSalvar"
    Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
    Me.btnSalvar.TabIndex = 1
    Me.btnSalvar.Text = "Salvar"
    Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.btnSalvar.ToolTipText = ""
    '
    'CdvComponentePassivo
    '
    Me.CdvComponentePassivo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.CdvComponentePassivo.Location = New System.Drawing.Point(12, 27)
    Me.CdvComponentePassivo.MinimumSize = New System.Drawing.Size(590, 0)
    Me.CdvComponentePassivo.Name = "CdvComponentePassivo"
    Me.CdvComponentePassivo.SalvarEmAndamento = false
    Me.CdvComponentePassivo.Size = New System.Drawing.Size(641, 317)
    Me.CdvComponentePassivo.TabIndex = 0
    '
    'FrmEstoqueEntradaPorComponente
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(750, 350)
    Me.Controls.Add(Me.pnlBotoes)
    Me.Controls.Add(Me.chkCodBarras)
    Me.Controls.Add(Me.CdvComponentePassivo)
    Me.Name = "FrmEstoqueEntradaPorComponente"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Entrada de Peças Por Componentes"
    Me.pnlBotoes.ResumeLayout(false)
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
    Friend WithEvents CdvComponentePassivo As SELTETOR.CdvTVGComponentePassivo
    Friend WithEvents chkCodBarras As System.Windows.Forms.CheckBox
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvarFechar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnCopiar As NorteNix.Controls.Gerais.prButton
End Class
