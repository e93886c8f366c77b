<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmExtratoSupervisaoTecnica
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
        Me.gbArquivo = New System.Windows.Forms.GroupBox()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.dthSupervisao = New NorteNix.Controls.Gerais.prDataHora()
        Me.btnLocalizar = New System.Windows.Forms.Button()
        Me.prNomeArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.prLocalArquivo = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.fbdLocalArquivo = New System.Windows.Forms.FolderBrowserDialog()
        Me.gbArquivo.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbArquivo
        '
        Me.gbArquivo.Controls.Add(Me.cbCredenciado)
        Me.gbArquivo.Controls.Add(Me.dthSupervisao)
        Me.gbArquivo.Controls.Add(Me.btnLocalizar)
        Me.gbArquivo.Controls.Add(Me.prNomeArquivo)
        Me.gbArquivo.Controls.Add(Me.prLocalArquivo)
        Me.gbArquivo.Location = New System.Drawing.Point(12, 4)
        Me.gbArquivo.Name = "gbArquivo"
        Me.gbArquivo.Size = New System.Drawing.Size(515, 160)
        Me.gbArquivo.TabIndex = 1181
        Me.gbArquivo.TabStop = False
        Me.gbArquivo.Text = "Gerar Extrato"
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
        Me.cbCredenciado.Location = New System.Drawing.Point(6, 20)
        Me.cbCredenciado.Margin = New System.Windows.Forms.Padding(5)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(231, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = False
        Me.cbCredenciado.TabIndex = 9
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Pesquisa
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'dthSupervisao
        '
        Me.dthSupervisao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dthSupervisao.AutoTab = False
        Me.dthSupervisao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dthSupervisao.DataMaxima = "Hoje"
        Me.dthSupervisao.DataMinima = ""
        Me.dthSupervisao.ExibeCalendario = True
        Me.dthSupervisao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dthSupervisao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthSupervisao.LabelText = "Data Supervisão:"
        Me.dthSupervisao.LeftControl = 90
        Me.dthSupervisao.Location = New System.Drawing.Point(6, 101)
        Me.dthSupervisao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dthSupervisao.Name = "dthSupervisao"
        Me.dthSupervisao.NoBorderReadOnly = False
        Me.dthSupervisao.Obrigatorio = False
        Me.dthSupervisao.ReadOnly = False
        Me.dthSupervisao.SelTextNoFoco = False
        Me.dthSupervisao.Size = New System.Drawing.Size(197, 20)
        Me.dthSupervisao.TabIndex = 8
        Me.dthSupervisao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dthSupervisao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Normal
        Me.dthSupervisao.ToolTipText = ""
        '
        'btnLocalizar
        '
        Me.btnLocalizar.Location = New System.Drawing.Point(421, 49)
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
        Me.prNomeArquivo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prNomeArquivo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.LabelText = "Nome:"
        Me.prNomeArquivo.LeftControl = 70
        Me.prNomeArquivo.Location = New System.Drawing.Point(6, 75)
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
        Me.prNomeArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Normal
        Me.prNomeArquivo.TabIndex = 7
        Me.prNomeArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prNomeArquivo.TextMask = ""
        Me.prNomeArquivo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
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
        Me.prLocalArquivo.Location = New System.Drawing.Point(6, 49)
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
        Me.prLocalArquivo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Normal
        Me.prLocalArquivo.TabIndex = 4
        Me.prLocalArquivo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prLocalArquivo.TextMask = ""
        Me.prLocalArquivo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.prLocalArquivo.ToolTipText = ""
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Padrao
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(250, 170)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Gerar Arquivo"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(277, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1182
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmExtratoSupervisaoTecnica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 198)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbArquivo)
        Me.Name = "FrmExtratoSupervisaoTecnica"
        Me.Text = "Extrato Supervisão Técnica"
        Me.gbArquivo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbArquivo As System.Windows.Forms.GroupBox
    Friend WithEvents dthSupervisao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents btnLocalizar As System.Windows.Forms.Button
    Friend WithEvents prNomeArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prLocalArquivo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents fbdLocalArquivo As System.Windows.Forms.FolderBrowserDialog
End Class
