<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportarItensNFPendentes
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
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gbArquivo = New System.Windows.Forms.GroupBox()
        Me.pnlSituacao = New System.Windows.Forms.Panel()
        Me.rbDetalhado = New System.Windows.Forms.RadioButton()
        Me.rbResumido = New System.Windows.Forms.RadioButton()
        Me.lblSituacao = New System.Windows.Forms.Label()
        Me.btnLocalizar = New System.Windows.Forms.Button()
        Me.prNomeArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.prLocalArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.fbdLocalArquivo = New System.Windows.Forms.FolderBrowserDialog()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.gbArquivo.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.cbwP100
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(246, 150)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Gerar Arquivo"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(277, 23)
        Me.PrOkCancelarAjuda.TabIndex = 9
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gbArquivo
        '
        Me.gbArquivo.Controls.Add(Me.cbCredenciado)
        Me.gbArquivo.Controls.Add(Me.pnlSituacao)
        Me.gbArquivo.Controls.Add(Me.lblSituacao)
        Me.gbArquivo.Controls.Add(Me.btnLocalizar)
        Me.gbArquivo.Controls.Add(Me.prNomeArquivo)
        Me.gbArquivo.Controls.Add(Me.prLocalArquivo)
        Me.gbArquivo.Location = New System.Drawing.Point(6, 4)
        Me.gbArquivo.Name = "gbArquivo"
        Me.gbArquivo.Size = New System.Drawing.Size(515, 139)
        Me.gbArquivo.TabIndex = 10
        Me.gbArquivo.TabStop = False
        Me.gbArquivo.Text = "Salvar Arquivo"
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.rbDetalhado)
        Me.pnlSituacao.Controls.Add(Me.rbResumido)
        Me.pnlSituacao.Location = New System.Drawing.Point(79, 19)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(185, 21)
        Me.pnlSituacao.TabIndex = 10
        '
        'rbDetalhado
        '
        Me.rbDetalhado.AutoSize = True
        Me.rbDetalhado.Location = New System.Drawing.Point(89, 2)
        Me.rbDetalhado.Name = "rbDetalhado"
        Me.rbDetalhado.Size = New System.Drawing.Size(74, 17)
        Me.rbDetalhado.TabIndex = 2
        Me.rbDetalhado.Text = "Detalhado"
        Me.rbDetalhado.UseVisualStyleBackColor = True
        '
        'rbResumido
        '
        Me.rbResumido.AutoSize = True
        Me.rbResumido.Checked = True
        Me.rbResumido.Location = New System.Drawing.Point(3, 2)
        Me.rbResumido.Name = "rbResumido"
        Me.rbResumido.Size = New System.Drawing.Size(72, 17)
        Me.rbResumido.TabIndex = 0
        Me.rbResumido.TabStop = True
        Me.rbResumido.Text = "Resumido"
        Me.rbResumido.UseVisualStyleBackColor = True
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(7, 23)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(31, 13)
        Me.lblSituacao.TabIndex = 9
        Me.lblSituacao.Text = "Tipo:"
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Location = New System.Drawing.Point(429, 75)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 21)
        Me.btnLocalizar.TabIndex = 5
        Me.btnLocalizar.Text = "Localizar..."
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'prNomeArquivo
        '
        Me.prNomeArquivo.AcceptsReturn = False
        Me.prNomeArquivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeArquivo.CaracteresAceitos = ""
        Me.prNomeArquivo.CaracteresNaoAceitos = ""
        Me.prNomeArquivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prNomeArquivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.LabelText = "Nome:"
        Me.prNomeArquivo.LeftControl = 70
        Me.prNomeArquivo.Location = New System.Drawing.Point(10, 104)
        Me.prNomeArquivo.Mask = ""
        Me.prNomeArquivo.MaxLength = 0
        Me.prNomeArquivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prNomeArquivo.Multiline = False
        Me.prNomeArquivo.Name = "prNomeArquivo"
        Me.prNomeArquivo.NoBorderReadOnly = False
        Me.prNomeArquivo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prNomeArquivo.ReadOnly = False
        Me.prNomeArquivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prNomeArquivo.SelTextNoFoco = False
        Me.prNomeArquivo.Size = New System.Drawing.Size(403, 20)
        Me.prNomeArquivo.SomenteMaiusculas = True
        Me.prNomeArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.prNomeArquivo.TabIndex = 7
        Me.prNomeArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.TextMask = ""
        Me.prNomeArquivo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.prNomeArquivo.ToolTipText = ""
        '
        'prLocalArquivo
        '
        Me.prLocalArquivo.AcceptsReturn = False
        Me.prLocalArquivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocalArquivo.CaracteresAceitos = ""
        Me.prLocalArquivo.CaracteresNaoAceitos = ""
        Me.prLocalArquivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prLocalArquivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocalArquivo.LabelText = "Local:"
        Me.prLocalArquivo.LeftControl = 70
        Me.prLocalArquivo.Location = New System.Drawing.Point(10, 75)
        Me.prLocalArquivo.Mask = ""
        Me.prLocalArquivo.MaxLength = 0
        Me.prLocalArquivo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prLocalArquivo.Multiline = False
        Me.prLocalArquivo.Name = "prLocalArquivo"
        Me.prLocalArquivo.NoBorderReadOnly = False
        Me.prLocalArquivo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prLocalArquivo.ReadOnly = False
        Me.prLocalArquivo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prLocalArquivo.SelTextNoFoco = False
        Me.prLocalArquivo.Size = New System.Drawing.Size(403, 20)
        Me.prLocalArquivo.SomenteMaiusculas = False
        Me.prLocalArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.prLocalArquivo.TabIndex = 4
        Me.prLocalArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocalArquivo.TextMask = ""
        Me.prLocalArquivo.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.prLocalArquivo.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.ColDelim = ";"
        Me.cbCredenciado.DisplayMember = ""
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 70
        Me.cbCredenciado.Location = New System.Drawing.Point(10, 46)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(227, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 11
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.TextoENumeros
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'FrmExportarRelatorioControlados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(527, 180)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbArquivo)
        Me.Name = "FrmExportarRelatorioControlados"
        Me.Text = "Exportar Relatório de Controlados"
        Me.gbArquivo.ResumeLayout(False)
        Me.gbArquivo.PerformLayout()
        Me.pnlSituacao.ResumeLayout(False)
        Me.pnlSituacao.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbArquivo As System.Windows.Forms.GroupBox
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents prNomeArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prLocalArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents fbdLocalArquivo As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents rbDetalhado As System.Windows.Forms.RadioButton
    Friend WithEvents rbResumido As System.Windows.Forms.RadioButton
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
End Class
