<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvNotaFiscalCompra
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.gbNotaFiscalCompra = New System.Windows.Forms.GroupBox()
        Me.pnlCamposNf = New System.Windows.Forms.Panel()
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask()
        Me.dhDataEmissao = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtObservacoes = New NorteNix.Controls.Gerais.prMask()
        Me.dhDataEmissaoAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.dhDataDigitacaoAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.cbTipoNota = New NorteNix.Controls.Gerais.prCombo()
        Me.dhDataDigitacao = New NorteNix.Controls.Gerais.prDataHora()
        Me.cbTipoOperacao = New NorteNix.Controls.Gerais.prCombo()
        Me.cbFinalizada = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlTipoEntrada = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbCompra = New System.Windows.Forms.RadioButton()
        Me.rbRetorno = New System.Windows.Forms.RadioButton()
        Me.gbNotaFiscalCompra.SuspendLayout()
        Me.pnlCamposNf.SuspendLayout()
        Me.pnlTipoEntrada.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbNotaFiscalCompra
        '
        Me.gbNotaFiscalCompra.AutoSize = True
        Me.gbNotaFiscalCompra.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbNotaFiscalCompra.BackColor = System.Drawing.SystemColors.Control
        Me.gbNotaFiscalCompra.Controls.Add(Me.pnlCamposNf)
        Me.gbNotaFiscalCompra.Controls.Add(Me.pnlTipoEntrada)
        Me.gbNotaFiscalCompra.Location = New System.Drawing.Point(0, 2)
        Me.gbNotaFiscalCompra.Name = "gbNotaFiscalCompra"
        Me.gbNotaFiscalCompra.Size = New System.Drawing.Size(624, 193)
        Me.gbNotaFiscalCompra.TabIndex = 0
        Me.gbNotaFiscalCompra.TabStop = False
        Me.gbNotaFiscalCompra.Text = "Nota Fiscal de Compra/Transferência"
        '
        'pnlCamposNf
        '
        Me.pnlCamposNf.Controls.Add(Me.txtCodigo)
        Me.pnlCamposNf.Controls.Add(Me.txtNumero)
        Me.pnlCamposNf.Controls.Add(Me.dhDataEmissao)
        Me.pnlCamposNf.Controls.Add(Me.txtSerie)
        Me.pnlCamposNf.Controls.Add(Me.txtObservacoes)
        Me.pnlCamposNf.Controls.Add(Me.dhDataEmissaoAte)
        Me.pnlCamposNf.Controls.Add(Me.dhDataDigitacaoAte)
        Me.pnlCamposNf.Controls.Add(Me.cbTipoNota)
        Me.pnlCamposNf.Controls.Add(Me.dhDataDigitacao)
        Me.pnlCamposNf.Controls.Add(Me.cbTipoOperacao)
        Me.pnlCamposNf.Controls.Add(Me.cbFinalizada)
        Me.pnlCamposNf.Location = New System.Drawing.Point(2, 41)
        Me.pnlCamposNf.Name = "pnlCamposNf"
        Me.pnlCamposNf.Size = New System.Drawing.Size(616, 133)
        Me.pnlCamposNf.TabIndex = 12
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código NF:"
        Me.txtCodigo.LeftControl = 90
        Me.txtCodigo.Location = New System.Drawing.Point(3, 4)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 8
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = False
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = False
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(214, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nulo
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCodigo.ToolTipText = ""
        '
        'txtNumero
        '
        Me.txtNumero.AcceptsReturn = False
        Me.txtNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumero.CaracteresAceitos = ""
        Me.txtNumero.CaracteresNaoAceitos = ""
        Me.txtNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.LabelText = "Número:"
        Me.txtNumero.LeftControl = 85
        Me.txtNumero.Location = New System.Drawing.Point(246, 4)
        Me.txtNumero.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNumero.Mask = ""
        Me.txtNumero.MaxLength = 10
        Me.txtNumero.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtNumero.Multiline = False
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.NoBorderReadOnly = False
        Me.txtNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumero.ReadOnly = False
        Me.txtNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumero.SelTextNoFoco = False
        Me.txtNumero.Size = New System.Drawing.Size(192, 20)
        Me.txtNumero.SomenteMaiusculas = True
        Me.txtNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nulo
        Me.txtNumero.TabIndex = 1
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.TextMask = ""
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNumero.ToolTipText = ""
        '
        'dhDataEmissao
        '
        Me.dhDataEmissao.AutoTab = False
        Me.dhDataEmissao.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dhDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataEmissao.DataMaxima = "Hoje"
        Me.dhDataEmissao.DataMinima = ""
        Me.dhDataEmissao.ExibeCalendario = True
        Me.dhDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissao.LabelText = "Data Emissão:"
        Me.dhDataEmissao.LeftControl = 90
        Me.dhDataEmissao.Location = New System.Drawing.Point(3, 57)
        Me.dhDataEmissao.Margin = New System.Windows.Forms.Padding(5)
        Me.dhDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhDataEmissao.Name = "dhDataEmissao"
        Me.dhDataEmissao.NoBorderReadOnly = False
        Me.dhDataEmissao.Obrigatorio = False
        Me.dhDataEmissao.ReadOnly = False
        Me.dhDataEmissao.SelTextNoFoco = True
        Me.dhDataEmissao.Size = New System.Drawing.Size(214, 20)
        Me.dhDataEmissao.TabIndex = 5
        Me.dhDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhDataEmissao.ToolTipText = ""
        '
        'txtSerie
        '
        Me.txtSerie.AcceptsReturn = False
        Me.txtSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerie.CaracteresAceitos = ""
        Me.txtSerie.CaracteresNaoAceitos = ""
        Me.txtSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.LabelText = "Série:"
        Me.txtSerie.LeftControl = 50
        Me.txtSerie.Location = New System.Drawing.Point(484, 4)
        Me.txtSerie.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSerie.Mask = ""
        Me.txtSerie.MaxLength = 3
        Me.txtSerie.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtSerie.Multiline = False
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.NoBorderReadOnly = False
        Me.txtSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerie.ReadOnly = False
        Me.txtSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerie.SelTextNoFoco = False
        Me.txtSerie.Size = New System.Drawing.Size(128, 20)
        Me.txtSerie.SomenteMaiusculas = True
        Me.txtSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nulo
        Me.txtSerie.TabIndex = 2
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.TextMask = ""
        Me.txtSerie.Tipo = NorteNix.Controls.TipoDigitacao.Alfa
        Me.txtSerie.ToolTipText = ""
        '
        'txtObservacoes
        '
        Me.txtObservacoes.AcceptsReturn = False
        Me.txtObservacoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacoes.CaracteresAceitos = ""
        Me.txtObservacoes.CaracteresNaoAceitos = ""
        Me.txtObservacoes.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtObservacoes.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacoes.LabelText = "Observação:"
        Me.txtObservacoes.LeftControl = 90
        Me.txtObservacoes.Location = New System.Drawing.Point(3, 108)
        Me.txtObservacoes.Margin = New System.Windows.Forms.Padding(4)
        Me.txtObservacoes.Mask = ""
        Me.txtObservacoes.MaxLength = 0
        Me.txtObservacoes.MinimumSize = New System.Drawing.Size(6, 20)
        Me.txtObservacoes.Multiline = False
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.NoBorderReadOnly = False
        Me.txtObservacoes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObservacoes.ReadOnly = False
        Me.txtObservacoes.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObservacoes.SelTextNoFoco = False
        Me.txtObservacoes.Size = New System.Drawing.Size(608, 20)
        Me.txtObservacoes.SomenteMaiusculas = True
        Me.txtObservacoes.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nulo
        Me.txtObservacoes.TabIndex = 9
        Me.txtObservacoes.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacoes.TextMask = ""
        Me.txtObservacoes.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtObservacoes.ToolTipText = ""
        '
        'dhDataEmissaoAte
        '
        Me.dhDataEmissaoAte.AutoTab = False
        Me.dhDataEmissaoAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataEmissaoAte.DataMaxima = "Hoje"
        Me.dhDataEmissaoAte.DataMinima = ""
        Me.dhDataEmissaoAte.ExibeCalendario = True
        Me.dhDataEmissaoAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhDataEmissaoAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissaoAte.LabelText = "Até:"
        Me.dhDataEmissaoAte.LeftControl = 85
        Me.dhDataEmissaoAte.Location = New System.Drawing.Point(246, 57)
        Me.dhDataEmissaoAte.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dhDataEmissaoAte.MinimumSize = New System.Drawing.Size(6, 20)
        Me.dhDataEmissaoAte.Name = "dhDataEmissaoAte"
        Me.dhDataEmissaoAte.NoBorderReadOnly = False
        Me.dhDataEmissaoAte.Obrigatorio = False
        Me.dhDataEmissaoAte.ReadOnly = False
        Me.dhDataEmissaoAte.SelTextNoFoco = False
        Me.dhDataEmissaoAte.Size = New System.Drawing.Size(207, 20)
        Me.dhDataEmissaoAte.TabIndex = 6
        Me.dhDataEmissaoAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissaoAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhDataEmissaoAte.ToolTipText = ""
        '
        'dhDataDigitacaoAte
        '
        Me.dhDataDigitacaoAte.AutoTab = False
        Me.dhDataDigitacaoAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataDigitacaoAte.DataMaxima = "Hoje"
        Me.dhDataDigitacaoAte.DataMinima = ""
        Me.dhDataDigitacaoAte.ExibeCalendario = True
        Me.dhDataDigitacaoAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhDataDigitacaoAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacaoAte.LabelText = "Até:"
        Me.dhDataDigitacaoAte.LeftControl = 85
        Me.dhDataDigitacaoAte.Location = New System.Drawing.Point(246, 83)
        Me.dhDataDigitacaoAte.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dhDataDigitacaoAte.MinimumSize = New System.Drawing.Size(6, 20)
        Me.dhDataDigitacaoAte.Name = "dhDataDigitacaoAte"
        Me.dhDataDigitacaoAte.NoBorderReadOnly = False
        Me.dhDataDigitacaoAte.Obrigatorio = False
        Me.dhDataDigitacaoAte.ReadOnly = False
        Me.dhDataDigitacaoAte.SelTextNoFoco = False
        Me.dhDataDigitacaoAte.Size = New System.Drawing.Size(207, 20)
        Me.dhDataDigitacaoAte.TabIndex = 8
        Me.dhDataDigitacaoAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacaoAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhDataDigitacaoAte.ToolTipText = ""
        '
        'cbTipoNota
        '
        Me.cbTipoNota.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoNota.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoNota.ColDelim = ";"
        Me.cbTipoNota.DisplayMember = ""
        Me.cbTipoNota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoNota.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbTipoNota.LabelText = "Tipo Nota:"
        Me.cbTipoNota.LeftControl = 90
        Me.cbTipoNota.Location = New System.Drawing.Point(3, 30)
        Me.cbTipoNota.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbTipoNota.MaxLength = 0
        Me.cbTipoNota.Name = "cbTipoNota"
        Me.cbTipoNota.NomeChaveHistorico = ""
        Me.cbTipoNota.ReadOnly = False
        Me.cbTipoNota.Size = New System.Drawing.Size(214, 21)
        Me.cbTipoNota.SomenteMaiusculas = False
        Me.cbTipoNota.Sorted = False
        Me.cbTipoNota.TabIndex = 3
        Me.cbTipoNota.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbTipoNota.ToolTipText = ""
        Me.cbTipoNota.UsarHistorico = False
        Me.cbTipoNota.ValueCol = 0
        Me.cbTipoNota.ValueMember = ""
        '
        'dhDataDigitacao
        '
        Me.dhDataDigitacao.AutoTab = False
        Me.dhDataDigitacao.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.dhDataDigitacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataDigitacao.DataMaxima = "Hoje"
        Me.dhDataDigitacao.DataMinima = ""
        Me.dhDataDigitacao.ExibeCalendario = True
        Me.dhDataDigitacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhDataDigitacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacao.LabelText = "Data Digitação:"
        Me.dhDataDigitacao.LeftControl = 90
        Me.dhDataDigitacao.Location = New System.Drawing.Point(3, 83)
        Me.dhDataDigitacao.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dhDataDigitacao.MinimumSize = New System.Drawing.Size(6, 20)
        Me.dhDataDigitacao.Name = "dhDataDigitacao"
        Me.dhDataDigitacao.NoBorderReadOnly = False
        Me.dhDataDigitacao.Obrigatorio = False
        Me.dhDataDigitacao.ReadOnly = False
        Me.dhDataDigitacao.SelTextNoFoco = False
        Me.dhDataDigitacao.Size = New System.Drawing.Size(214, 20)
        Me.dhDataDigitacao.TabIndex = 7
        Me.dhDataDigitacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.dhDataDigitacao.ToolTipText = ""
        '
        'cbTipoOperacao
        '
        Me.cbTipoOperacao.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoOperacao.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoOperacao.ColDelim = ";"
        Me.cbTipoOperacao.DisplayMember = ""
        Me.cbTipoOperacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoOperacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbTipoOperacao.LabelText = "Tipo Operação:"
        Me.cbTipoOperacao.LeftControl = 85
        Me.cbTipoOperacao.Location = New System.Drawing.Point(246, 30)
        Me.cbTipoOperacao.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbTipoOperacao.MaxLength = 0
        Me.cbTipoOperacao.Name = "cbTipoOperacao"
        Me.cbTipoOperacao.NomeChaveHistorico = ""
        Me.cbTipoOperacao.ReadOnly = False
        Me.cbTipoOperacao.Size = New System.Drawing.Size(207, 21)
        Me.cbTipoOperacao.SomenteMaiusculas = False
        Me.cbTipoOperacao.Sorted = False
        Me.cbTipoOperacao.TabIndex = 3
        Me.cbTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbTipoOperacao.ToolTipText = ""
        Me.cbTipoOperacao.UsarHistorico = False
        Me.cbTipoOperacao.ValueCol = 0
        Me.cbTipoOperacao.ValueMember = ""
        '
        'cbFinalizada
        '
        Me.cbFinalizada.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbFinalizada.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbFinalizada.ColDelim = ";"
        Me.cbFinalizada.DisplayMember = ""
        Me.cbFinalizada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFinalizada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbFinalizada.LabelText = "Finalizada:"
        Me.cbFinalizada.LeftControl = 65
        Me.cbFinalizada.Location = New System.Drawing.Point(472, 83)
        Me.cbFinalizada.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbFinalizada.MaxLength = 0
        Me.cbFinalizada.Name = "cbFinalizada"
        Me.cbFinalizada.NomeChaveHistorico = ""
        Me.cbFinalizada.ReadOnly = False
        Me.cbFinalizada.Size = New System.Drawing.Size(138, 21)
        Me.cbFinalizada.SomenteMaiusculas = False
        Me.cbFinalizada.Sorted = False
        Me.cbFinalizada.TabIndex = 4
        Me.cbFinalizada.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cbFinalizada.ToolTipText = ""
        Me.cbFinalizada.UsarHistorico = False
        Me.cbFinalizada.ValueCol = 0
        Me.cbFinalizada.ValueMember = ""
        Me.cbFinalizada.Visible = False
        '
        'pnlTipoEntrada
        '
        Me.pnlTipoEntrada.Controls.Add(Me.Label1)
        Me.pnlTipoEntrada.Controls.Add(Me.rbCompra)
        Me.pnlTipoEntrada.Controls.Add(Me.rbRetorno)
        Me.pnlTipoEntrada.Location = New System.Drawing.Point(2, 15)
        Me.pnlTipoEntrada.Name = "pnlTipoEntrada"
        Me.pnlTipoEntrada.Size = New System.Drawing.Size(612, 25)
        Me.pnlTipoEntrada.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Tipo Entrada:"
        '
        'rbCompra
        '
        Me.rbCompra.AutoSize = True
        Me.rbCompra.Checked = True
        Me.rbCompra.Location = New System.Drawing.Point(97, 4)
        Me.rbCompra.Name = "rbCompra"
        Me.rbCompra.Size = New System.Drawing.Size(131, 17)
        Me.rbCompra.TabIndex = 10
        Me.rbCompra.TabStop = True
        Me.rbCompra.Text = "Compra/Transferência"
        Me.rbCompra.UseVisualStyleBackColor = True
        '
        'rbRetorno
        '
        Me.rbRetorno.AutoSize = True
        Me.rbRetorno.Location = New System.Drawing.Point(248, 4)
        Me.rbRetorno.Name = "rbRetorno"
        Me.rbRetorno.Size = New System.Drawing.Size(207, 17)
        Me.rbRetorno.TabIndex = 10
        Me.rbRetorno.Text = "Recusa/Devolução/Retorno Conserto"
        Me.rbRetorno.UseVisualStyleBackColor = True
        '
        'CdvNotaFiscalCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.gbNotaFiscalCompra)
        Me.Name = "CdvNotaFiscalCompra"
        Me.Size = New System.Drawing.Size(627, 198)
        Me.gbNotaFiscalCompra.ResumeLayout(False)
        Me.pnlCamposNf.ResumeLayout(False)
        Me.pnlTipoEntrada.ResumeLayout(False)
        Me.pnlTipoEntrada.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbNotaFiscalCompra As System.Windows.Forms.GroupBox
    Friend WithEvents rbRetorno As System.Windows.Forms.RadioButton
    Friend WithEvents rbCompra As System.Windows.Forms.RadioButton
    Friend WithEvents pnlTipoEntrada As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCamposNf As System.Windows.Forms.Panel
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dhDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObservacoes As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dhDataEmissaoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhDataDigitacaoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cbTipoNota As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents dhDataDigitacao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cbTipoOperacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbFinalizada As NorteNix.Controls.Gerais.prCombo

End Class
