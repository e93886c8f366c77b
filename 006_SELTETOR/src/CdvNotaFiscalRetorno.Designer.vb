<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvNotaFiscalRetorno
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
        Me.dhDataEmissao = New NorteNix.Controls.Gerais.prDataHora()
        Me.dhDataDigitacaoAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.dhDataDigitacao = New NorteNix.Controls.Gerais.prDataHora()
        Me.cbTipoOperacao = New NorteNix.Controls.Gerais.prCombo()
        Me.cbTipoNota = New NorteNix.Controls.Gerais.prCombo()
        Me.dhDataEmissaoAte = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask()
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.gbNotaFiscalCompra.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbNotaFiscalCompra
        '
        Me.gbNotaFiscalCompra.AutoSize = True
        Me.gbNotaFiscalCompra.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbNotaFiscalCompra.BackColor = System.Drawing.SystemColors.Control
        Me.gbNotaFiscalCompra.Controls.Add(Me.dhDataEmissao)
        Me.gbNotaFiscalCompra.Controls.Add(Me.dhDataDigitacaoAte)
        Me.gbNotaFiscalCompra.Controls.Add(Me.dhDataDigitacao)
        Me.gbNotaFiscalCompra.Controls.Add(Me.cbTipoOperacao)
        Me.gbNotaFiscalCompra.Controls.Add(Me.cbTipoNota)
        Me.gbNotaFiscalCompra.Controls.Add(Me.dhDataEmissaoAte)
        Me.gbNotaFiscalCompra.Controls.Add(Me.txtSerie)
        Me.gbNotaFiscalCompra.Controls.Add(Me.txtNumero)
        Me.gbNotaFiscalCompra.Controls.Add(Me.txtCodigo)
        Me.gbNotaFiscalCompra.Location = New System.Drawing.Point(0, 2)
        Me.gbNotaFiscalCompra.Name = "gbNotaFiscalCompra"
        Me.gbNotaFiscalCompra.Size = New System.Drawing.Size(621, 138)
        Me.gbNotaFiscalCompra.TabIndex = 0
        Me.gbNotaFiscalCompra.TabStop = False
        Me.gbNotaFiscalCompra.Text = "Nota Fiscal de Retorno"
        '
        'dhDataEmissao
        '
        Me.dhDataEmissao.AutoTab = False
        Me.dhDataEmissao.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.dhDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataEmissao.DataMaxima = "Hoje"
        Me.dhDataEmissao.DataMinima = ""
        Me.dhDataEmissao.ExibeCalendario = True
        Me.dhDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dhDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissao.LabelText = "Data Emissão:"
        Me.dhDataEmissao.LeftControl = 90
        Me.dhDataEmissao.Location = New System.Drawing.Point(6, 71)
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
        Me.dhDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
        Me.dhDataEmissao.ToolTipText = ""
        '
        'dhDataDigitacaoAte
        '
        Me.dhDataDigitacaoAte.AutoTab = False
        Me.dhDataDigitacaoAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataDigitacaoAte.DataMaxima = "Hoje"
        Me.dhDataDigitacaoAte.DataMinima = ""
        Me.dhDataDigitacaoAte.ExibeCalendario = True
        Me.dhDataDigitacaoAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dhDataDigitacaoAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacaoAte.LabelText = "Até:"
        Me.dhDataDigitacaoAte.LeftControl = 85
        Me.dhDataDigitacaoAte.Location = New System.Drawing.Point(256, 97)
        Me.dhDataDigitacaoAte.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dhDataDigitacaoAte.MinimumSize = New System.Drawing.Size(6, 20)
        Me.dhDataDigitacaoAte.Name = "dhDataDigitacaoAte"
        Me.dhDataDigitacaoAte.NoBorderReadOnly = False
        Me.dhDataDigitacaoAte.Obrigatorio = False
        Me.dhDataDigitacaoAte.ReadOnly = False
        Me.dhDataDigitacaoAte.SelTextNoFoco = False
        Me.dhDataDigitacaoAte.Size = New System.Drawing.Size(214, 20)
        Me.dhDataDigitacaoAte.TabIndex = 8
        Me.dhDataDigitacaoAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacaoAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
        Me.dhDataDigitacaoAte.ToolTipText = ""
        '
        'dhDataDigitacao
        '
        Me.dhDataDigitacao.AutoTab = False
        Me.dhDataDigitacao.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.dhDataDigitacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataDigitacao.DataMaxima = "Hoje"
        Me.dhDataDigitacao.DataMinima = ""
        Me.dhDataDigitacao.ExibeCalendario = True
        Me.dhDataDigitacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dhDataDigitacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataDigitacao.LabelText = "Data Digitação:"
        Me.dhDataDigitacao.LeftControl = 90
        Me.dhDataDigitacao.Location = New System.Drawing.Point(6, 97)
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
        Me.dhDataDigitacao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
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
        Me.cbTipoOperacao.Location = New System.Drawing.Point(256, 44)
        Me.cbTipoOperacao.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbTipoOperacao.MaxLength = 0
        Me.cbTipoOperacao.Name = "cbTipoOperacao"
        Me.cbTipoOperacao.NomeChaveHistorico = ""
        Me.cbTipoOperacao.ReadOnly = False
        Me.cbTipoOperacao.Size = New System.Drawing.Size(214, 21)
        Me.cbTipoOperacao.SomenteMaiusculas = False
        Me.cbTipoOperacao.Sorted = False
        Me.cbTipoOperacao.TabIndex = 3
        Me.cbTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Cb_Extenso
        Me.cbTipoOperacao.ToolTipText = ""
        Me.cbTipoOperacao.UsarHistorico = False
        Me.cbTipoOperacao.ValueCol = 0
        Me.cbTipoOperacao.ValueMember = ""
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
        Me.cbTipoNota.Location = New System.Drawing.Point(6, 44)
        Me.cbTipoNota.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.cbTipoNota.MaxLength = 0
        Me.cbTipoNota.Name = "cbTipoNota"
        Me.cbTipoNota.NomeChaveHistorico = ""
        Me.cbTipoNota.ReadOnly = False
        Me.cbTipoNota.Size = New System.Drawing.Size(214, 21)
        Me.cbTipoNota.SomenteMaiusculas = False
        Me.cbTipoNota.Sorted = False
        Me.cbTipoNota.TabIndex = 3
        Me.cbTipoNota.Tipo = NorteNix.Controls.TipoDigitacao.Cb_Extenso
        Me.cbTipoNota.ToolTipText = ""
        Me.cbTipoNota.UsarHistorico = False
        Me.cbTipoNota.ValueCol = 0
        Me.cbTipoNota.ValueMember = ""
        '
        'dhDataEmissaoAte
        '
        Me.dhDataEmissaoAte.AutoTab = False
        Me.dhDataEmissaoAte.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataEmissaoAte.DataMaxima = "Hoje"
        Me.dhDataEmissaoAte.DataMinima = ""
        Me.dhDataEmissaoAte.ExibeCalendario = True
        Me.dhDataEmissaoAte.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.dhDataEmissaoAte.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissaoAte.LabelText = "Até:"
        Me.dhDataEmissaoAte.LeftControl = 85
        Me.dhDataEmissaoAte.Location = New System.Drawing.Point(256, 71)
        Me.dhDataEmissaoAte.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.dhDataEmissaoAte.MinimumSize = New System.Drawing.Size(6, 20)
        Me.dhDataEmissaoAte.Name = "dhDataEmissaoAte"
        Me.dhDataEmissaoAte.NoBorderReadOnly = False
        Me.dhDataEmissaoAte.Obrigatorio = False
        Me.dhDataEmissaoAte.ReadOnly = False
        Me.dhDataEmissaoAte.SelTextNoFoco = False
        Me.dhDataEmissaoAte.Size = New System.Drawing.Size(214, 20)
        Me.dhDataEmissaoAte.TabIndex = 6
        Me.dhDataEmissaoAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissaoAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
        Me.dhDataEmissaoAte.ToolTipText = ""
        '
        'txtSerie
        '
        Me.txtSerie.AcceptsReturn = False
        Me.txtSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerie.CaracteresAceitos = ""
        Me.txtSerie.CaracteresNaoAceitos = ""
        Me.txtSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.LabelText = "Série:"
        Me.txtSerie.LeftControl = 50
        Me.txtSerie.Location = New System.Drawing.Point(486, 18)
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
        Me.txtSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtSerie.TabIndex = 2
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.TextMask = ""
        Me.txtSerie.Tipo = NorteNix.Controls.TipoDigitacao.Alfa_Numerico
        Me.txtSerie.ToolTipText = ""
        '
        'txtNumero
        '
        Me.txtNumero.AcceptsReturn = False
        Me.txtNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumero.CaracteresAceitos = ""
        Me.txtNumero.CaracteresNaoAceitos = ""
        Me.txtNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.LabelText = "Número:"
        Me.txtNumero.LeftControl = 85
        Me.txtNumero.Location = New System.Drawing.Point(256, 18)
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
        Me.txtNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNumero.TabIndex = 1
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.TextMask = ""
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNumero.ToolTipText = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código NF:"
        Me.txtCodigo.LeftControl = 90
        Me.txtCodigo.Location = New System.Drawing.Point(6, 18)
        Me.txtCodigo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 5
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
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Cb_Extenso
        Me.txtCodigo.ToolTipText = ""
        '
        'CdvNotaFiscalRetorno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.gbNotaFiscalCompra)
        Me.Name = "CdvNotaFiscalRetorno"
        Me.Size = New System.Drawing.Size(624, 143)
        Me.gbNotaFiscalCompra.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbNotaFiscalCompra As System.Windows.Forms.GroupBox
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dhDataEmissaoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cbTipoNota As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents dhDataDigitacaoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhDataDigitacao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cbTipoOperacao As NorteNix.Controls.Gerais.prCombo

End Class
