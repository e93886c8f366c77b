<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNotaFiscalDetalhes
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

    'o Windows Form Designer requer este procedimento
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado com o Windows Form Designer.  
    'Não o modifique com o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gpbNota = New System.Windows.Forms.GroupBox()
        Me.txtTipoOperacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaDataAquisicao = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtNotaDataEmissao = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtNotaSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtChaveNfe = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaNumero = New NorteNix.Controls.Gerais.prMask()
        Me.txtValor = New NorteNix.Controls.Gerais.prMask()
        Me.txtInscEstadual = New NorteNix.Controls.Gerais.prMask()
        Me.codCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gpbNota.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 222)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.gpbNota)
        Me.pnlForm.Size = New System.Drawing.Size(535, 161)
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.GRANDE
        Me.prOk.Location = New System.Drawing.Point(290, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.DIREITA_ESQUERDA
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 25
        Me.prOk.ToolTipText = ""
        '
        'gpbNota
        '
        Me.gpbNota.Controls.Add(Me.txtTipoOperacao)
        Me.gpbNota.Controls.Add(Me.txtNotaDataAquisicao)
        Me.gpbNota.Controls.Add(Me.txtNotaDataEmissao)
        Me.gpbNota.Controls.Add(Me.txtNotaSerie)
        Me.gpbNota.Controls.Add(Me.txtChaveNfe)
        Me.gpbNota.Controls.Add(Me.txtNotaNumero)
        Me.gpbNota.Controls.Add(Me.txtValor)
        Me.gpbNota.Controls.Add(Me.txtInscEstadual)
        Me.gpbNota.Controls.Add(Me.codCredenciado)
        Me.gpbNota.Location = New System.Drawing.Point(9, 3)
        Me.gpbNota.Name = "gpbNota"
        Me.gpbNota.Size = New System.Drawing.Size(512, 153)
        Me.gpbNota.TabIndex = 2
        Me.gpbNota.TabStop = False
        Me.gpbNota.Text = "Dados Nota"
        '
        'txtTipoOperacao
        '
        Me.txtTipoOperacao.AcceptsReturn = False
        Me.txtTipoOperacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoOperacao.CaracteresAceitos = ""
        Me.txtTipoOperacao.CaracteresNaoAceitos = ""
        Me.txtTipoOperacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipoOperacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacao.LabelText = "Operação: "
        Me.txtTipoOperacao.LeftControl = 86
        Me.txtTipoOperacao.Location = New System.Drawing.Point(6, 20)
        Me.txtTipoOperacao.Mask = ""
        Me.txtTipoOperacao.MaxLength = 0
        Me.txtTipoOperacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoOperacao.Multiline = False
        Me.txtTipoOperacao.Name = "txtTipoOperacao"
        Me.txtTipoOperacao.NoBorderReadOnly = True
        Me.txtTipoOperacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoOperacao.ReadOnly = True
        Me.txtTipoOperacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoOperacao.SelTextNoFoco = False
        Me.txtTipoOperacao.Size = New System.Drawing.Size(205, 20)
        Me.txtTipoOperacao.SomenteMaiusculas = True
        Me.txtTipoOperacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtTipoOperacao.TabIndex = 0
        Me.txtTipoOperacao.TabStop = False
        Me.txtTipoOperacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoOperacao.TextMask = ""
        Me.txtTipoOperacao.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtTipoOperacao.ToolTipText = ""
        '
        'txtNotaDataAquisicao
        '
        Me.txtNotaDataAquisicao.AutoTab = False
        Me.txtNotaDataAquisicao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaDataAquisicao.DataMaxima = "Hoje"
        Me.txtNotaDataAquisicao.DataMinima = ""
        Me.txtNotaDataAquisicao.ExibeCalendario = True
        Me.txtNotaDataAquisicao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaDataAquisicao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataAquisicao.LabelText = "Data Autorização:"
        Me.txtNotaDataAquisicao.LeftControl = 85
        Me.txtNotaDataAquisicao.Location = New System.Drawing.Point(228, 72)
        Me.txtNotaDataAquisicao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaDataAquisicao.Name = "txtNotaDataAquisicao"
        Me.txtNotaDataAquisicao.NoBorderReadOnly = True
        Me.txtNotaDataAquisicao.Obrigatorio = False
        Me.txtNotaDataAquisicao.ReadOnly = True
        Me.txtNotaDataAquisicao.SelTextNoFoco = False
        Me.txtNotaDataAquisicao.Size = New System.Drawing.Size(189, 20)
        Me.txtNotaDataAquisicao.TabIndex = 7
        Me.txtNotaDataAquisicao.TabStop = False
        Me.txtNotaDataAquisicao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataAquisicao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
        Me.txtNotaDataAquisicao.ToolTipText = ""
        '
        'txtNotaDataEmissao
        '
        Me.txtNotaDataEmissao.AutoTab = False
        Me.txtNotaDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaDataEmissao.DataMaxima = "Hoje"
        Me.txtNotaDataEmissao.DataMinima = ""
        Me.txtNotaDataEmissao.ExibeCalendario = True
        Me.txtNotaDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataEmissao.LabelText = "Data Emissão:"
        Me.txtNotaDataEmissao.LeftControl = 86
        Me.txtNotaDataEmissao.Location = New System.Drawing.Point(6, 72)
        Me.txtNotaDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaDataEmissao.Name = "txtNotaDataEmissao"
        Me.txtNotaDataEmissao.NoBorderReadOnly = True
        Me.txtNotaDataEmissao.Obrigatorio = False
        Me.txtNotaDataEmissao.ReadOnly = True
        Me.txtNotaDataEmissao.SelTextNoFoco = False
        Me.txtNotaDataEmissao.Size = New System.Drawing.Size(187, 20)
        Me.txtNotaDataEmissao.TabIndex = 6
        Me.txtNotaDataEmissao.TabStop = False
        Me.txtNotaDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Padrao
        Me.txtNotaDataEmissao.ToolTipText = ""
        '
        'txtNotaSerie
        '
        Me.txtNotaSerie.AcceptsReturn = False
        Me.txtNotaSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaSerie.CaracteresAceitos = ""
        Me.txtNotaSerie.CaracteresNaoAceitos = ""
        Me.txtNotaSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaSerie.LabelText = "Série:"
        Me.txtNotaSerie.LeftControl = 85
        Me.txtNotaSerie.Location = New System.Drawing.Point(228, 46)
        Me.txtNotaSerie.Mask = ""
        Me.txtNotaSerie.MaxLength = 3
        Me.txtNotaSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaSerie.Multiline = False
        Me.txtNotaSerie.Name = "txtNotaSerie"
        Me.txtNotaSerie.NoBorderReadOnly = True
        Me.txtNotaSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaSerie.ReadOnly = True
        Me.txtNotaSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaSerie.SelTextNoFoco = False
        Me.txtNotaSerie.Size = New System.Drawing.Size(188, 20)
        Me.txtNotaSerie.SomenteMaiusculas = True
        Me.txtNotaSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNotaSerie.TabIndex = 5
        Me.txtNotaSerie.TabStop = False
        Me.txtNotaSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaSerie.TextMask = ""
        Me.txtNotaSerie.Tipo = NorteNix.Controls.TipoDigitacao.Maximo3
        Me.txtNotaSerie.ToolTipText = ""
        '
        'txtChaveNfe
        '
        Me.txtChaveNfe.AcceptsReturn = False
        Me.txtChaveNfe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveNfe.CaracteresAceitos = ""
        Me.txtChaveNfe.CaracteresNaoAceitos = ""
        Me.txtChaveNfe.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtChaveNfe.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfe.LabelText = "Chave NFe:"
        Me.txtChaveNfe.LeftControl = 86
        Me.txtChaveNfe.Location = New System.Drawing.Point(6, 127)
        Me.txtChaveNfe.Mask = ""
        Me.txtChaveNfe.MaxLength = 44
        Me.txtChaveNfe.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChaveNfe.Multiline = False
        Me.txtChaveNfe.Name = "txtChaveNfe"
        Me.txtChaveNfe.NoBorderReadOnly = True
        Me.txtChaveNfe.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveNfe.ReadOnly = True
        Me.txtChaveNfe.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveNfe.SelTextNoFoco = False
        Me.txtChaveNfe.Size = New System.Drawing.Size(475, 20)
        Me.txtChaveNfe.SomenteMaiusculas = True
        Me.txtChaveNfe.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtChaveNfe.TabIndex = 8
        Me.txtChaveNfe.TabStop = False
        Me.txtChaveNfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfe.TextMask = ""
        Me.txtChaveNfe.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtChaveNfe.ToolTipText = ""
        '
        'txtNotaNumero
        '
        Me.txtNotaNumero.AcceptsReturn = False
        Me.txtNotaNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaNumero.CaracteresAceitos = ""
        Me.txtNotaNumero.CaracteresNaoAceitos = ""
        Me.txtNotaNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaNumero.LabelText = "Número:"
        Me.txtNotaNumero.LeftControl = 86
        Me.txtNotaNumero.Location = New System.Drawing.Point(6, 46)
        Me.txtNotaNumero.Mask = ""
        Me.txtNotaNumero.MaxLength = 10
        Me.txtNotaNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaNumero.Multiline = False
        Me.txtNotaNumero.Name = "txtNotaNumero"
        Me.txtNotaNumero.NoBorderReadOnly = True
        Me.txtNotaNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaNumero.ReadOnly = True
        Me.txtNotaNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaNumero.SelTextNoFoco = False
        Me.txtNotaNumero.Size = New System.Drawing.Size(188, 20)
        Me.txtNotaNumero.SomenteMaiusculas = True
        Me.txtNotaNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtNotaNumero.TabIndex = 4
        Me.txtNotaNumero.TabStop = False
        Me.txtNotaNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaNumero.TextMask = ""
        Me.txtNotaNumero.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNotaNumero.ToolTipText = ""
        '
        'txtValor
        '
        Me.txtValor.AcceptsReturn = False
        Me.txtValor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtValor.CaracteresAceitos = ""
        Me.txtValor.CaracteresNaoAceitos = ""
        Me.txtValor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtValor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtValor.LabelText = "Valor: "
        Me.txtValor.LeftControl = 85
        Me.txtValor.Location = New System.Drawing.Point(228, 20)
        Me.txtValor.Mask = ""
        Me.txtValor.MaxLength = 0
        Me.txtValor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtValor.Multiline = False
        Me.txtValor.Name = "txtValor"
        Me.txtValor.NoBorderReadOnly = True
        Me.txtValor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtValor.ReadOnly = True
        Me.txtValor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtValor.SelTextNoFoco = False
        Me.txtValor.Size = New System.Drawing.Size(188, 20)
        Me.txtValor.SomenteMaiusculas = True
        Me.txtValor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtValor.TabIndex = 9
        Me.txtValor.TabStop = False
        Me.txtValor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtValor.TextMask = ""
        Me.txtValor.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtValor.ToolTipText = ""
        '
        'txtInscEstadual
        '
        Me.txtInscEstadual.AcceptsReturn = False
        Me.txtInscEstadual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInscEstadual.CaracteresAceitos = ""
        Me.txtInscEstadual.CaracteresNaoAceitos = ""
        Me.txtInscEstadual.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInscEstadual.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInscEstadual.LabelText = "Insc. Estadual: "
        Me.txtInscEstadual.LeftControl = 86
        Me.txtInscEstadual.Location = New System.Drawing.Point(6, 98)
        Me.txtInscEstadual.Mask = ""
        Me.txtInscEstadual.MaxLength = 0
        Me.txtInscEstadual.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInscEstadual.Multiline = False
        Me.txtInscEstadual.Name = "txtInscEstadual"
        Me.txtInscEstadual.NoBorderReadOnly = True
        Me.txtInscEstadual.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInscEstadual.ReadOnly = True
        Me.txtInscEstadual.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInscEstadual.SelTextNoFoco = False
        Me.txtInscEstadual.Size = New System.Drawing.Size(188, 20)
        Me.txtInscEstadual.SomenteMaiusculas = True
        Me.txtInscEstadual.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.txtInscEstadual.TabIndex = 10
        Me.txtInscEstadual.TabStop = False
        Me.txtInscEstadual.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInscEstadual.TextMask = ""
        Me.txtInscEstadual.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtInscEstadual.ToolTipText = ""
        '
        'codCredenciado
        '
        Me.codCredenciado.AcceptsReturn = False
        Me.codCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.codCredenciado.CaracteresAceitos = ""
        Me.codCredenciado.CaracteresNaoAceitos = ""
        Me.codCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.codCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.codCredenciado.LabelText = "Credenciado: "
        Me.codCredenciado.LeftControl = 85
        Me.codCredenciado.Location = New System.Drawing.Point(228, 98)
        Me.codCredenciado.Mask = ""
        Me.codCredenciado.MaxLength = 0
        Me.codCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.codCredenciado.Multiline = False
        Me.codCredenciado.Name = "codCredenciado"
        Me.codCredenciado.NoBorderReadOnly = True
        Me.codCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.codCredenciado.ReadOnly = True
        Me.codCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.codCredenciado.SelTextNoFoco = False
        Me.codCredenciado.Size = New System.Drawing.Size(253, 20)
        Me.codCredenciado.SomenteMaiusculas = True
        Me.codCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nunca
        Me.codCredenciado.TabIndex = 11
        Me.codCredenciado.TabStop = False
        Me.codCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.codCredenciado.TextMask = ""
        Me.codCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.codCredenciado.ToolTipText = ""
        '
        'FrmNotaFiscalDetalhes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 251)
        Me.Name = "FrmNotaFiscalDetalhes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Nota Fiscal"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.gpbNota.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gpbNota As System.Windows.Forms.GroupBox
    Friend WithEvents txtTipoOperacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaDataAquisicao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtNotaDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtNotaSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtChaveNfe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtValor As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtInscEstadual As NorteNix.Controls.Gerais.prMask
    Friend WithEvents codCredenciado As NorteNix.Controls.Gerais.prMask
End Class
