<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNotaFiscalSaidaSimples
    Inherits NorteNix.MDI.Forms.BaseDadosControle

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
        Me.components = New System.ComponentModel.Container
        Me.grpBoxNF = New System.Windows.Forms.GroupBox
        Me.txtCFOP = New NorteNix.Controls.Gerais.prMask
        Me.txtDataEmissao = New NorteNix.Controls.Gerais.prDataHora
        Me.txtSerie = New NorteNix.Controls.Gerais.prMask
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.grpBoxCliente = New System.Windows.Forms.GroupBox
        Me.txtClienteNome = New NorteNix.Controls.Gerais.prMask
        Me.txtClienteCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.gbTpDocumento = New System.Windows.Forms.GroupBox
        Me.rbTpDocumento_CPF = New System.Windows.Forms.RadioButton
        Me.rbTpDocumento_CNPJ = New System.Windows.Forms.RadioButton
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.grpBoxNF.SuspendLayout()
        Me.grpBoxCliente.SuspendLayout()
        Me.gbTpDocumento.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 248)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.grpBoxCliente)
        Me.pnlForm.Controls.Add(Me.grpBoxNF)
        Me.pnlForm.Size = New System.Drawing.Size(535, 187)
        Me.pnlForm.TabIndex = 0
        '
        'grpBoxNF
        '
        Me.grpBoxNF.Controls.Add(Me.txtCFOP)
        Me.grpBoxNF.Controls.Add(Me.txtDataEmissao)
        Me.grpBoxNF.Controls.Add(Me.txtSerie)
        Me.grpBoxNF.Controls.Add(Me.txtNumero)
        Me.grpBoxNF.Location = New System.Drawing.Point(6, 107)
        Me.grpBoxNF.Name = "grpBoxNF"
        Me.grpBoxNF.Size = New System.Drawing.Size(425, 71)
        Me.grpBoxNF.TabIndex = 1
        Me.grpBoxNF.TabStop = False
        Me.grpBoxNF.Text = " Nota Fiscal "
        '
        'txtCFOP
        '
        Me.txtCFOP.AcceptsReturn = False
        Me.txtCFOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFOP.CaracteresAceitos = Nothing
        Me.txtCFOP.CaracteresNaoAceitos = Nothing
        Me.txtCFOP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCFOP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCFOP.LabelText = "CFOP:"
        Me.txtCFOP.LeftControl = 85
        Me.txtCFOP.Location = New System.Drawing.Point(241, 45)
        Me.txtCFOP.Mask = Nothing
        Me.txtCFOP.MaxLength = 10
        Me.txtCFOP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCFOP.Multiline = False
        Me.txtCFOP.Name = "txtCFOP"
        Me.txtCFOP.NoBorderReadOnly = False
        Me.txtCFOP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCFOP.ReadOnly = False
        Me.txtCFOP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCFOP.SelTextNoFoco = False
        Me.txtCFOP.Size = New System.Drawing.Size(164, 20)
        Me.txtCFOP.SomenteMaiusculas = True
        Me.txtCFOP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtCFOP.TabIndex = 3
        Me.txtCFOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCFOP.TextMask = Nothing
        Me.txtCFOP.Tipo = NorteNix.Controls.TipoDigitacao.Caracteres
        Me.txtCFOP.ToolTipText = ""
        '
        'txtDataEmissao
        '
        Me.txtDataEmissao.AutoTab = False
        Me.txtDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataEmissao.DataMaxima = "Hoje"
        Me.txtDataEmissao.DataMinima = ""
        Me.txtDataEmissao.ExibeCalendario = True
        Me.txtDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissao.LabelText = "Data Emissão:"
        Me.txtDataEmissao.LeftControl = 85
        Me.txtDataEmissao.Location = New System.Drawing.Point(6, 45)
        Me.txtDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataEmissao.Name = "txtDataEmissao"
        Me.txtDataEmissao.NoBorderReadOnly = False
        Me.txtDataEmissao.Obrigatorio = False
        Me.txtDataEmissao.ReadOnly = False
        Me.txtDataEmissao.SelTextNoFoco = False
        Me.txtDataEmissao.Size = New System.Drawing.Size(187, 20)
        Me.txtDataEmissao.TabIndex = 2
        Me.txtDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.DataHora
        Me.txtDataEmissao.ToolTipText = ""
        '
        'txtSerie
        '
        Me.txtSerie.AcceptsReturn = False
        Me.txtSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerie.CaracteresAceitos = Nothing
        Me.txtSerie.CaracteresNaoAceitos = Nothing
        Me.txtSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.LabelText = "Série:"
        Me.txtSerie.LeftControl = 85
        Me.txtSerie.Location = New System.Drawing.Point(241, 19)
        Me.txtSerie.Mask = Nothing
        Me.txtSerie.MaxLength = 3
        Me.txtSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerie.Multiline = False
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.NoBorderReadOnly = False
        Me.txtSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerie.ReadOnly = False
        Me.txtSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerie.SelTextNoFoco = False
        Me.txtSerie.Size = New System.Drawing.Size(164, 20)
        Me.txtSerie.SomenteMaiusculas = True
        Me.txtSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtSerie.TabIndex = 1
        Me.txtSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerie.TextMask = Nothing
        Me.txtSerie.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumericos
        Me.txtSerie.ToolTipText = ""
        '
        'txtNumero
        '
        Me.txtNumero.AcceptsReturn = False
        Me.txtNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumero.CaracteresAceitos = Nothing
        Me.txtNumero.CaracteresNaoAceitos = Nothing
        Me.txtNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.LabelText = "Número:"
        Me.txtNumero.LeftControl = 85
        Me.txtNumero.Location = New System.Drawing.Point(6, 19)
        Me.txtNumero.Mask = Nothing
        Me.txtNumero.MaxLength = 15
        Me.txtNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumero.Multiline = False
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.NoBorderReadOnly = False
        Me.txtNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumero.ReadOnly = False
        Me.txtNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumero.SelTextNoFoco = False
        Me.txtNumero.Size = New System.Drawing.Size(164, 20)
        Me.txtNumero.SomenteMaiusculas = True
        Me.txtNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNumero.TabIndex = 0
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.TextMask = Nothing
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Caracteres
        Me.txtNumero.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Botao75
        Me.prOk.Location = New System.Drawing.Point(294, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Right
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'grpBoxCliente
        '
        Me.grpBoxCliente.Controls.Add(Me.txtClienteNome)
        Me.grpBoxCliente.Controls.Add(Me.txtClienteCPFCNPJ)
        Me.grpBoxCliente.Controls.Add(Me.gbTpDocumento)
        Me.grpBoxCliente.Location = New System.Drawing.Point(6, 12)
        Me.grpBoxCliente.Name = "grpBoxCliente"
        Me.grpBoxCliente.Size = New System.Drawing.Size(425, 89)
        Me.grpBoxCliente.TabIndex = 0
        Me.grpBoxCliente.TabStop = False
        Me.grpBoxCliente.Text = " Dados Cliente "
        '
        'txtClienteNome
        '
        Me.txtClienteNome.AcceptsReturn = False
        Me.txtClienteNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtClienteNome.CaracteresAceitos = Nothing
        Me.txtClienteNome.CaracteresNaoAceitos = Nothing
        Me.txtClienteNome.CausesValidation = False
        Me.txtClienteNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtClienteNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteNome.LabelText = "Nome/Razão Social:"
        Me.txtClienteNome.LeftControl = 120
        Me.txtClienteNome.Location = New System.Drawing.Point(6, 62)
        Me.txtClienteNome.Mask = Nothing
        Me.txtClienteNome.MaxLength = 100
        Me.txtClienteNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtClienteNome.Multiline = False
        Me.txtClienteNome.Name = "txtClienteNome"
        Me.txtClienteNome.NoBorderReadOnly = False
        Me.txtClienteNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtClienteNome.ReadOnly = False
        Me.txtClienteNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtClienteNome.SelTextNoFoco = False
        Me.txtClienteNome.Size = New System.Drawing.Size(399, 20)
        Me.txtClienteNome.SomenteMaiusculas = True
        Me.txtClienteNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtClienteNome.TabIndex = 2
        Me.txtClienteNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteNome.TextMask = Nothing
        Me.txtClienteNome.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumericos
        Me.txtClienteNome.ToolTipText = ""
        '
        'txtClienteCPFCNPJ
        '
        Me.txtClienteCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtClienteCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtClienteCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteCPFCNPJ.LabelText = ""
        Me.txtClienteCPFCNPJ.LeftControl = 0
        Me.txtClienteCPFCNPJ.Location = New System.Drawing.Point(126, 30)
        Me.txtClienteCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtClienteCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtClienteCPFCNPJ.Name = "txtClienteCPFCNPJ"
        Me.txtClienteCPFCNPJ.NoBorderReadOnly = False
        Me.txtClienteCPFCNPJ.ReadOnly = False
        Me.txtClienteCPFCNPJ.SelTextNoFoco = False
        Me.txtClienteCPFCNPJ.Size = New System.Drawing.Size(115, 20)
        Me.txtClienteCPFCNPJ.TabIndex = 1
        Me.txtClienteCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtClienteCPFCNPJ.TextMask = "   .   .   -"
        Me.txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.cnpj
        Me.txtClienteCPFCNPJ.ToolTipText = ""
        '
        'gbTpDocumento
        '
        Me.gbTpDocumento.Controls.Add(Me.rbTpDocumento_CPF)
        Me.gbTpDocumento.Controls.Add(Me.rbTpDocumento_CNPJ)
        Me.gbTpDocumento.Location = New System.Drawing.Point(6, 19)
        Me.gbTpDocumento.Name = "gbTpDocumento"
        Me.gbTpDocumento.Size = New System.Drawing.Size(117, 37)
        Me.gbTpDocumento.TabIndex = 0
        Me.gbTpDocumento.TabStop = False
        '
        'rbTpDocumento_CPF
        '
        Me.rbTpDocumento_CPF.AutoSize = True
        Me.rbTpDocumento_CPF.Location = New System.Drawing.Point(66, 14)
        Me.rbTpDocumento_CPF.Name = "rbTpDocumento_CPF"
        Me.rbTpDocumento_CPF.Size = New System.Drawing.Size(45, 17)
        Me.rbTpDocumento_CPF.TabIndex = 1
        Me.rbTpDocumento_CPF.TabStop = True
        Me.rbTpDocumento_CPF.Text = "CPF"
        Me.rbTpDocumento_CPF.UseVisualStyleBackColor = True
        '
        'rbTpDocumento_CNPJ
        '
        Me.rbTpDocumento_CNPJ.AutoSize = True
        Me.rbTpDocumento_CNPJ.Checked = True
        Me.rbTpDocumento_CNPJ.Location = New System.Drawing.Point(7, 14)
        Me.rbTpDocumento_CNPJ.Name = "rbTpDocumento_CNPJ"
        Me.rbTpDocumento_CNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbTpDocumento_CNPJ.TabIndex = 0
        Me.rbTpDocumento_CNPJ.TabStop = True
        Me.rbTpDocumento_CNPJ.Text = "CNPJ"
        Me.rbTpDocumento_CNPJ.UseVisualStyleBackColor = True
        '
        'FrmNotaFiscalSaidaSimples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 277)
        Me.MinimumSize = New System.Drawing.Size(200, 116)
        Me.Name = "FrmNotaFiscalSaidaSimples"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nota Fiscal Saída"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.grpBoxNF.ResumeLayout(False)
        Me.grpBoxCliente.ResumeLayout(False)
        Me.gbTpDocumento.ResumeLayout(False)
        Me.gbTpDocumento.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBoxNF As System.Windows.Forms.GroupBox
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtCFOP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents grpBoxCliente As System.Windows.Forms.GroupBox
    Friend WithEvents txtClienteNome As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtClienteCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents gbTpDocumento As System.Windows.Forms.GroupBox
    Friend WithEvents rbTpDocumento_CPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbTpDocumento_CNPJ As System.Windows.Forms.RadioButton
End Class
