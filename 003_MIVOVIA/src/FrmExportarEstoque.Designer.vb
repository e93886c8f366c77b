<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExportarEstoque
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
        Me.cbPatio = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlSituacao = New System.Windows.Forms.Panel()
        Me.rbTodos = New System.Windows.Forms.RadioButton()
        Me.rbSim = New System.Windows.Forms.RadioButton()
        Me.rbNao = New System.Windows.Forms.RadioButton()
        Me.lblSituacao = New System.Windows.Forms.Label()
        Me.dthAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.dthAPartir = New NorteNix.Controls.Gerais.prDataHora()
        Me.btnLocalizar = New System.Windows.Forms.Button()
        Me.prNomeArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.prLocalArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.fbdLocalArquivo = New System.Windows.Forms.FolderBrowserDialog()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnCredenciado = New System.Windows.Forms.Panel()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.gbArquivo.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.normal
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(250, 217)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Gerar Arquivo"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Direita
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(277, 23)
        Me.PrOkCancelarAjuda.TabIndex = 2
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gbArquivo
        '
        Me.gbArquivo.Controls.Add(Me.cbPatio)
        Me.gbArquivo.Controls.Add(Me.pnlSituacao)
        Me.gbArquivo.Controls.Add(Me.lblSituacao)
        Me.gbArquivo.Controls.Add(Me.dthAte)
        Me.gbArquivo.Controls.Add(Me.dthAPartir)
        Me.gbArquivo.Controls.Add(Me.btnLocalizar)
        Me.gbArquivo.Controls.Add(Me.prNomeArquivo)
        Me.gbArquivo.Controls.Add(Me.prLocalArquivo)
        Me.gbArquivo.Location = New System.Drawing.Point(12, 35)
        Me.gbArquivo.Name = "gbArquivo"
        Me.gbArquivo.Size = New System.Drawing.Size(515, 171)
        Me.gbArquivo.TabIndex = 1
        Me.gbArquivo.TabStop = False
        Me.gbArquivo.Text = "Salvar Arquivo"
        '
        'cbPatio
        '
        Me.cbPatio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbPatio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPatio.ColDelim = ";"
        Me.cbPatio.DisplayMember = ""
        Me.cbPatio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbPatio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbPatio.LabelText = "Pátio:"
        Me.cbPatio.LeftControl = 70
        Me.cbPatio.Location = New System.Drawing.Point(10, 108)
        Me.cbPatio.Margin = New System.Windows.Forms.Padding(5)
        Me.cbPatio.MaxLength = 0
        Me.cbPatio.Name = "cbPatio"
        Me.cbPatio.NomeChaveHistorico = ""
        Me.cbPatio.ReadOnly = False
        Me.cbPatio.Size = New System.Drawing.Size(227, 21)
        Me.cbPatio.SomenteMaiusculas = True
        Me.cbPatio.Sorted = False
        Me.cbPatio.TabIndex = 5
        Me.cbPatio.Tipo = NorteNix.Controls.TipoDigitacao.CAIXA_ALTA
        Me.cbPatio.ToolTipText = ""
        Me.cbPatio.UsarHistorico = False
        Me.cbPatio.ValueCol = 0
        Me.cbPatio.ValueMember = ""
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.rbTodos)
        Me.pnlSituacao.Controls.Add(Me.rbSim)
        Me.pnlSituacao.Controls.Add(Me.rbNao)
        Me.pnlSituacao.Location = New System.Drawing.Point(79, 139)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(185, 21)
        Me.pnlSituacao.TabIndex = 6
        '
        'rbTodos
        '
        Me.rbTodos.AutoSize = True
        Me.rbTodos.Location = New System.Drawing.Point(112, 2)
        Me.rbTodos.Name = "rbTodos"
        Me.rbTodos.Size = New System.Drawing.Size(55, 17)
        Me.rbTodos.TabIndex = 2
        Me.rbTodos.Text = "Todos"
        Me.rbTodos.UseVisualStyleBackColor = True
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(58, 2)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'rbNao
        '
        Me.rbNao.AutoSize = True
        Me.rbNao.Checked = True
        Me.rbNao.Location = New System.Drawing.Point(3, 2)
        Me.rbNao.Name = "rbNao"
        Me.rbNao.Size = New System.Drawing.Size(45, 17)
        Me.rbNao.TabIndex = 0
        Me.rbNao.TabStop = True
        Me.rbNao.Text = "Não"
        Me.rbNao.UseVisualStyleBackColor = True
        '
        'lblSituacao
        '
        Me.lblSituacao.AutoSize = True
        Me.lblSituacao.Location = New System.Drawing.Point(7, 143)
        Me.lblSituacao.Name = "lblSituacao"
        Me.lblSituacao.Size = New System.Drawing.Size(53, 13)
        Me.lblSituacao.TabIndex = 9
        Me.lblSituacao.Text = "Baixados:"
        '
        'dthAte
        '
        Me.dthAte.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dthAte.AutoTab = False
        Me.dthAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthAte.DataMaxima = "Hoje"
        Me.dthAte.DataMinima = ""
        Me.dthAte.ExibeCalendario = True
        Me.dthAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dthAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthAte.LabelText = "Até:"
        Me.dthAte.LeftControl = 40
        Me.dthAte.Location = New System.Drawing.Point(194, 81)
        Me.dthAte.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthAte.Name = "dthAte"
        Me.dthAte.NoBorderReadOnly = False
        Me.dthAte.Obrigatorio = False
        Me.dthAte.ReadOnly = False
        Me.dthAte.SelTextNoFoco = False
        Me.dthAte.Size = New System.Drawing.Size(158, 20)
        Me.dthAte.TabIndex = 4
        Me.dthAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dthAte.ToolTipText = ""
        '
        'dthAPartir
        '
        Me.dthAPartir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dthAPartir.AutoTab = False
        Me.dthAPartir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthAPartir.DataMaxima = "Hoje"
        Me.dthAPartir.DataMinima = ""
        Me.dthAPartir.ExibeCalendario = True
        Me.dthAPartir.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dthAPartir.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthAPartir.LabelText = "A partir de:"
        Me.dthAPartir.LeftControl = 70
        Me.dthAPartir.Location = New System.Drawing.Point(10, 81)
        Me.dthAPartir.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthAPartir.Name = "dthAPartir"
        Me.dthAPartir.NoBorderReadOnly = False
        Me.dthAPartir.Obrigatorio = False
        Me.dthAPartir.ReadOnly = False
        Me.dthAPartir.SelTextNoFoco = False
        Me.dthAPartir.Size = New System.Drawing.Size(178, 20)
        Me.dthAPartir.TabIndex = 3
        Me.dthAPartir.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthAPartir.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dthAPartir.ToolTipText = ""
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Location = New System.Drawing.Point(429, 23)
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(75, 21)
        Me.btnLocalizar.TabIndex = 1
        Me.btnLocalizar.Text = "Localizar..."
        Me.btnLocalizar.UseVisualStyleBackColor = True
        '
        'prNomeArquivo
        '
        Me.prNomeArquivo.AcceptsReturn = False
        Me.prNomeArquivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prNomeArquivo.CaracteresAceitos = ""
        Me.prNomeArquivo.CaracteresNaoAceitos = ""
        Me.prNomeArquivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prNomeArquivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.LabelText = "Nome:"
        Me.prNomeArquivo.LeftControl = 70
        Me.prNomeArquivo.Location = New System.Drawing.Point(10, 52)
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
        Me.prNomeArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Alfabetica
        Me.prNomeArquivo.TabIndex = 2
        Me.prNomeArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.TextMask = ""
        Me.prNomeArquivo.Tipo = NorteNix.Controls.TipoDigitacao.OUTROS
        Me.prNomeArquivo.ToolTipText = ""
        '
        'prLocalArquivo
        '
        Me.prLocalArquivo.AcceptsReturn = False
        Me.prLocalArquivo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prLocalArquivo.CaracteresAceitos = ""
        Me.prLocalArquivo.CaracteresNaoAceitos = ""
        Me.prLocalArquivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prLocalArquivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocalArquivo.LabelText = "Local:"
        Me.prLocalArquivo.LeftControl = 70
        Me.prLocalArquivo.Location = New System.Drawing.Point(10, 23)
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
        Me.prLocalArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Alfabetica
        Me.prLocalArquivo.TabIndex = 0
        Me.prLocalArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocalArquivo.TextMask = ""
        Me.prLocalArquivo.Tipo = NorteNix.Controls.TipoDigitacao.OUTROS
        Me.prLocalArquivo.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnCredenciado.Location = New System.Drawing.Point(13, 5)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(514, 28)
        Me.pnCredenciado.TabIndex = 0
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
        Me.cbCredenciado.Location = New System.Drawing.Point(9, 2)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(227, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.CAIXA_ALTA
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'FrmExportarEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(539, 256)
        Me.Controls.Add(Me.pnCredenciado)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbArquivo)
        Me.Name = "FrmExportarEstoque"
        Me.Text = "Exportar Relatório de Estoque"
        Me.gbArquivo.ResumeLayout(False)
        Me.gbArquivo.PerformLayout()
        Me.pnlSituacao.ResumeLayout(False)
        Me.pnlSituacao.PerformLayout()
        Me.pnCredenciado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbArquivo As System.Windows.Forms.GroupBox
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents prNomeArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prLocalArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents fbdLocalArquivo As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents dthAPartir As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dthAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbNao As System.Windows.Forms.RadioButton
    Friend WithEvents lblSituacao As System.Windows.Forms.Label
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbPatio As NorteNix.Controls.Gerais.prCombo
End Class
