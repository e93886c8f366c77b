<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvNotaFiscalVenda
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
        Me.gbNotaFiscalVenda = New System.Windows.Forms.GroupBox
        Me.cbTipoOperacao = New NorteNix.Controls.Gerais.prCombo
        Me.dhDataEmissaoAte = New NorteNix.Controls.Gerais.prDataHora
        Me.dhDataEmissao = New NorteNix.Controls.Gerais.prDataHora
        Me.txtNotaCFOP = New NorteNix.Controls.Gerais.prMask
        Me.txtSerie = New NorteNix.Controls.Gerais.prMask
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask
        Me.gbNotaFiscalVenda.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbNotaFiscalVenda
        '
        Me.gbNotaFiscalVenda.Controls.Add(Me.cbTipoOperacao)
        Me.gbNotaFiscalVenda.Controls.Add(Me.dhDataEmissaoAte)
        Me.gbNotaFiscalVenda.Controls.Add(Me.dhDataEmissao)
        Me.gbNotaFiscalVenda.Controls.Add(Me.txtNotaCFOP)
        Me.gbNotaFiscalVenda.Controls.Add(Me.txtSerie)
        Me.gbNotaFiscalVenda.Controls.Add(Me.txtNumero)
        Me.gbNotaFiscalVenda.Location = New System.Drawing.Point(0, -1)
        Me.gbNotaFiscalVenda.Name = "gbNotaFiscalVenda"
        Me.gbNotaFiscalVenda.Size = New System.Drawing.Size(623, 78)
        Me.gbNotaFiscalVenda.TabIndex = 5
        Me.gbNotaFiscalVenda.TabStop = False
        Me.gbNotaFiscalVenda.Text = "Nota Fiscal de Saída"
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
        Me.cbTipoOperacao.LeftControl = 90
        Me.cbTipoOperacao.Location = New System.Drawing.Point(371, 19)
        Me.cbTipoOperacao.MaxLength = 0
        Me.cbTipoOperacao.Name = "cbTipoOperacao"
        Me.cbTipoOperacao.NomeChaveHistorico = ""
        Me.cbTipoOperacao.ReadOnly = False
        Me.cbTipoOperacao.Size = New System.Drawing.Size(241, 21)
        Me.cbTipoOperacao.SomenteMaiusculas = False
        Me.cbTipoOperacao.Sorted = False
        Me.cbTipoOperacao.TabIndex = 62
        Me.cbTipoOperacao.Tag = ""
        Me.cbTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Custom
        Me.cbTipoOperacao.ToolTipText = ""
        Me.cbTipoOperacao.UsarHistorico = False
        Me.cbTipoOperacao.ValueCol = 0
        Me.cbTipoOperacao.ValueMember = ""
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
        Me.dhDataEmissaoAte.LeftControl = 30
        Me.dhDataEmissaoAte.Location = New System.Drawing.Point(207, 45)
        Me.dhDataEmissaoAte.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhDataEmissaoAte.Name = "dhDataEmissaoAte"
        Me.dhDataEmissaoAte.NoBorderReadOnly = False
        Me.dhDataEmissaoAte.Obrigatorio = False
        Me.dhDataEmissaoAte.ReadOnly = False
        Me.dhDataEmissaoAte.SelTextNoFoco = True
        Me.dhDataEmissaoAte.Size = New System.Drawing.Size(144, 20)
        Me.dhDataEmissaoAte.TabIndex = 64
        Me.dhDataEmissaoAte.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissaoAte.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data_DDMMAAAA
        Me.dhDataEmissaoAte.ToolTipText = ""
        '
        'dhDataEmissao
        '
        Me.dhDataEmissao.AutoTab = False
        Me.dhDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dhDataEmissao.DataMaxima = "Hoje"
        Me.dhDataEmissao.DataMinima = ""
        Me.dhDataEmissao.ExibeCalendario = True
        Me.dhDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.dhDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissao.LabelText = "Data Emissão:"
        Me.dhDataEmissao.LeftControl = 75
        Me.dhDataEmissao.Location = New System.Drawing.Point(6, 45)
        Me.dhDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.dhDataEmissao.Name = "dhDataEmissao"
        Me.dhDataEmissao.NoBorderReadOnly = False
        Me.dhDataEmissao.Obrigatorio = False
        Me.dhDataEmissao.ReadOnly = False
        Me.dhDataEmissao.SelTextNoFoco = True
        Me.dhDataEmissao.Size = New System.Drawing.Size(189, 20)
        Me.dhDataEmissao.TabIndex = 63
        Me.dhDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.dhDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data_DDMMAAAA
        Me.dhDataEmissao.ToolTipText = ""
        '
        'txtNotaCFOP
        '
        Me.txtNotaCFOP.AcceptsReturn = False
        Me.txtNotaCFOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaCFOP.CaracteresAceitos = ""
        Me.txtNotaCFOP.CaracteresNaoAceitos = ""
        Me.txtNotaCFOP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaCFOP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.LabelText = "CFOP:"
        Me.txtNotaCFOP.LeftControl = 90
        Me.txtNotaCFOP.Location = New System.Drawing.Point(371, 45)
        Me.txtNotaCFOP.Mask = ""
        Me.txtNotaCFOP.MaxLength = 10
        Me.txtNotaCFOP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaCFOP.Multiline = False
        Me.txtNotaCFOP.Name = "txtNotaCFOP"
        Me.txtNotaCFOP.NoBorderReadOnly = False
        Me.txtNotaCFOP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaCFOP.ReadOnly = False
        Me.txtNotaCFOP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaCFOP.SelTextNoFoco = False
        Me.txtNotaCFOP.Size = New System.Drawing.Size(151, 20)
        Me.txtNotaCFOP.SomenteMaiusculas = True
        Me.txtNotaCFOP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PR
        Me.txtNotaCFOP.TabIndex = 65
        Me.txtNotaCFOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.TextMask = ""
        Me.txtNotaCFOP.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.txtNotaCFOP.ToolTipText = ""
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
        Me.txtSerie.LeftControl = 40
        Me.txtSerie.Location = New System.Drawing.Point(207, 19)
        Me.txtSerie.Mask = ""
        Me.txtSerie.MaxLength = 3
        Me.txtSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerie.Multiline = False
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.NoBorderReadOnly = False
        Me.txtSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerie.ReadOnly = False
        Me.txtSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerie.SelTextNoFoco = False
        Me.txtSerie.Size = New System.Drawing.Size(103, 20)
        Me.txtSerie.SomenteMaiusculas = True
        Me.txtSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PR
        Me.txtSerie.TabIndex = 61
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.TextMask = ""
        Me.txtSerie.Tipo = NorteNix.Controls.TipoDigitacao.NumerosDecimais
        Me.txtSerie.ToolTipText = ""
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
        Me.txtNumero.LeftControl = 75
        Me.txtNumero.Location = New System.Drawing.Point(6, 19)
        Me.txtNumero.Mask = ""
        Me.txtNumero.MaxLength = 10
        Me.txtNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumero.Multiline = False
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.NoBorderReadOnly = False
        Me.txtNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumero.ReadOnly = False
        Me.txtNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumero.SelTextNoFoco = False
        Me.txtNumero.Size = New System.Drawing.Size(168, 20)
        Me.txtNumero.SomenteMaiusculas = True
        Me.txtNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PR
        Me.txtNumero.TabIndex = 60
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.TextMask = ""
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.txtNumero.ToolTipText = ""
        '
        'CdvNotaFiscalVenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbNotaFiscalVenda)
        Me.Name = "CdvNotaFiscalVenda"
        Me.Size = New System.Drawing.Size(626, 78)
        Me.gbNotaFiscalVenda.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbNotaFiscalVenda As System.Windows.Forms.GroupBox
    Friend WithEvents txtSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaCFOP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dhDataEmissaoAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cbTipoOperacao As NorteNix.Controls.Gerais.prCombo

End Class
