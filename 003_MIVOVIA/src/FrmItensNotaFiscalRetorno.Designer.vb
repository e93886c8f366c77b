<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmItensNotaFiscalRetorno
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
        Me.components = New System.ComponentModel.Container
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.btnDetalhes = New NorteNix.Controls.Gerais.prButton
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.gpbNotaFiscalRetorno = New System.Windows.Forms.GroupBox
        Me.txtSerieNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.txtDataEmissaoNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.txtOperacaoNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.txtTipoNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigoNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.txtNumeroNfRetorno = New NorteNix.Controls.Gerais.prMask
        Me.gpbNotaFiscalSaida = New System.Windows.Forms.GroupBox
        Me.txtSerieNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtDataEmissaoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtOperacaoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtChaveNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtCFOPNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtNumeroNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.pnlBase = New System.Windows.Forms.Panel
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgItensNfSaida = New System.Windows.Forms.DataGridView
        Me.colCheckBox = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colNroIntEstoque = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colComponente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPlacaChassi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMarcaModeloAno = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colObservacao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtTipoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.pnlBotoes.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.gpbNotaFiscalRetorno.SuspendLayout()
        Me.gpbNotaFiscalSaida.SuspendLayout()
        CType(Me.dtgItensNfSaida, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBotoes
        '
        Me.pnlBotoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBotoes.Controls.Add(Me.btnDetalhes)
        Me.pnlBotoes.Controls.Add(Me.prOk)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlBotoes.Location = New System.Drawing.Point(799, 0)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(89, 481)
        Me.pnlBotoes.TabIndex = 1
        '
        'btnDetalhes
        '
        Me.btnDetalhes.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnDetalhes.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnDetalhes.Image = Nothing
        Me.btnDetalhes.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDetalhes.Location = New System.Drawing.Point(6, 127)
        Me.btnDetalhes.LockFormOnClick = False
        Me.btnDetalhes.Name = "btnDetalhes"
        Me.btnDetalhes.Size = New System.Drawing.Size(75, 23)
        Me.btnDetalhes.TabIndex = 8
        Me.btnDetalhes.Text = "Detalhes"
        Me.btnDetalhes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDetalhes.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Pequeno
        Me.prOk.Location = New System.Drawing.Point(6, 9)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 81)
        Me.prOk.TabIndex = 4
        Me.prOk.ToolTipText = ""
        '
        'pnlFiltros
        '
        Me.pnlFiltros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlFiltros.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFiltros.Controls.Add(Me.gpbNotaFiscalRetorno)
        Me.pnlFiltros.Controls.Add(Me.gpbNotaFiscalSaida)
        Me.pnlFiltros.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlFiltros.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pnlFiltros.Location = New System.Drawing.Point(0, 0)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(799, 200)
        Me.pnlFiltros.TabIndex = 2
        '
        'gpbNotaFiscalRetorno
        '
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtSerieNfRetorno)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtDataEmissaoNfRetorno)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtOperacaoNfRetorno)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtTipoNfRetorno)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtCodigoNfRetorno)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtNumeroNfRetorno)
        Me.gpbNotaFiscalRetorno.Location = New System.Drawing.Point(12, 5)
        Me.gpbNotaFiscalRetorno.Name = "gpbNotaFiscalRetorno"
        Me.gpbNotaFiscalRetorno.Size = New System.Drawing.Size(731, 76)
        Me.gpbNotaFiscalRetorno.TabIndex = 1
        Me.gpbNotaFiscalRetorno.TabStop = False
        Me.gpbNotaFiscalRetorno.Text = "Nota Fiscal Retorno"
        '
        'txtSerieNfRetorno
        '
        Me.txtSerieNfRetorno.AcceptsReturn = False
        Me.txtSerieNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerieNfRetorno.CaracteresAceitos = ""
        Me.txtSerieNfRetorno.CaracteresNaoAceitos = ""
        Me.txtSerieNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSerieNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfRetorno.LabelText = "Série:"
        Me.txtSerieNfRetorno.LeftControl = 85
        Me.txtSerieNfRetorno.Location = New System.Drawing.Point(460, 45)
        Me.txtSerieNfRetorno.Mask = ""
        Me.txtSerieNfRetorno.MaxLength = 3
        Me.txtSerieNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerieNfRetorno.Multiline = False
        Me.txtSerieNfRetorno.Name = "txtSerieNfRetorno"
        Me.txtSerieNfRetorno.NoBorderReadOnly = False
        Me.txtSerieNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerieNfRetorno.ReadOnly = False
        Me.txtSerieNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerieNfRetorno.SelTextNoFoco = False
        Me.txtSerieNfRetorno.Size = New System.Drawing.Size(145, 20)
        Me.txtSerieNfRetorno.SomenteMaiusculas = True
        Me.txtSerieNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtSerieNfRetorno.TabIndex = 5
        Me.txtSerieNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfRetorno.TextMask = ""
        Me.txtSerieNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtSerieNfRetorno.ToolTipText = ""
        '
        'txtDataEmissaoNfRetorno
        '
        Me.txtDataEmissaoNfRetorno.AcceptsReturn = False
        Me.txtDataEmissaoNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataEmissaoNfRetorno.CaracteresAceitos = ""
        Me.txtDataEmissaoNfRetorno.CaracteresNaoAceitos = ""
        Me.txtDataEmissaoNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataEmissaoNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfRetorno.LabelText = "Data Emissão:"
        Me.txtDataEmissaoNfRetorno.LeftControl = 85
        Me.txtDataEmissaoNfRetorno.Location = New System.Drawing.Point(460, 19)
        Me.txtDataEmissaoNfRetorno.Mask = ""
        Me.txtDataEmissaoNfRetorno.MaxLength = 15
        Me.txtDataEmissaoNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataEmissaoNfRetorno.Multiline = False
        Me.txtDataEmissaoNfRetorno.Name = "txtDataEmissaoNfRetorno"
        Me.txtDataEmissaoNfRetorno.NoBorderReadOnly = False
        Me.txtDataEmissaoNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataEmissaoNfRetorno.ReadOnly = False
        Me.txtDataEmissaoNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataEmissaoNfRetorno.SelTextNoFoco = False
        Me.txtDataEmissaoNfRetorno.Size = New System.Drawing.Size(176, 20)
        Me.txtDataEmissaoNfRetorno.SomenteMaiusculas = True
        Me.txtDataEmissaoNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataEmissaoNfRetorno.TabIndex = 0
        Me.txtDataEmissaoNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfRetorno.TextMask = ""
        Me.txtDataEmissaoNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Data
        Me.txtDataEmissaoNfRetorno.ToolTipText = ""
        '
        'txtOperacaoNfRetorno
        '
        Me.txtOperacaoNfRetorno.AcceptsReturn = False
        Me.txtOperacaoNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperacaoNfRetorno.CaracteresAceitos = ""
        Me.txtOperacaoNfRetorno.CaracteresNaoAceitos = ""
        Me.txtOperacaoNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperacaoNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfRetorno.LabelText = "Tipo Operação:"
        Me.txtOperacaoNfRetorno.LeftControl = 85
        Me.txtOperacaoNfRetorno.Location = New System.Drawing.Point(214, 19)
        Me.txtOperacaoNfRetorno.Mask = ""
        Me.txtOperacaoNfRetorno.MaxLength = 15
        Me.txtOperacaoNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperacaoNfRetorno.Multiline = False
        Me.txtOperacaoNfRetorno.Name = "txtOperacaoNfRetorno"
        Me.txtOperacaoNfRetorno.NoBorderReadOnly = False
        Me.txtOperacaoNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperacaoNfRetorno.ReadOnly = False
        Me.txtOperacaoNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperacaoNfRetorno.SelTextNoFoco = False
        Me.txtOperacaoNfRetorno.Size = New System.Drawing.Size(204, 20)
        Me.txtOperacaoNfRetorno.SomenteMaiusculas = True
        Me.txtOperacaoNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtOperacaoNfRetorno.TabIndex = 0
        Me.txtOperacaoNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfRetorno.TextMask = ""
        Me.txtOperacaoNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtOperacaoNfRetorno.ToolTipText = ""
        '
        'txtTipoNfRetorno
        '
        Me.txtTipoNfRetorno.AcceptsReturn = False
        Me.txtTipoNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoNfRetorno.CaracteresAceitos = ""
        Me.txtTipoNfRetorno.CaracteresNaoAceitos = ""
        Me.txtTipoNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfRetorno.LabelText = "Tipo Nota:"
        Me.txtTipoNfRetorno.LeftControl = 85
        Me.txtTipoNfRetorno.Location = New System.Drawing.Point(6, 19)
        Me.txtTipoNfRetorno.Mask = ""
        Me.txtTipoNfRetorno.MaxLength = 15
        Me.txtTipoNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoNfRetorno.Multiline = False
        Me.txtTipoNfRetorno.Name = "txtTipoNfRetorno"
        Me.txtTipoNfRetorno.NoBorderReadOnly = False
        Me.txtTipoNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoNfRetorno.ReadOnly = False
        Me.txtTipoNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoNfRetorno.SelTextNoFoco = False
        Me.txtTipoNfRetorno.Size = New System.Drawing.Size(176, 20)
        Me.txtTipoNfRetorno.SomenteMaiusculas = True
        Me.txtTipoNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtTipoNfRetorno.TabIndex = 0
        Me.txtTipoNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfRetorno.TextMask = ""
        Me.txtTipoNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Enumerado
        Me.txtTipoNfRetorno.ToolTipText = ""
        '
        'txtCodigoNfRetorno
        '
        Me.txtCodigoNfRetorno.AcceptsReturn = False
        Me.txtCodigoNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigoNfRetorno.CaracteresAceitos = ""
        Me.txtCodigoNfRetorno.CaracteresNaoAceitos = ""
        Me.txtCodigoNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigoNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoNfRetorno.LabelText = "Código NF:"
        Me.txtCodigoNfRetorno.LeftControl = 85
        Me.txtCodigoNfRetorno.Location = New System.Drawing.Point(6, 45)
        Me.txtCodigoNfRetorno.Mask = ""
        Me.txtCodigoNfRetorno.MaxLength = 15
        Me.txtCodigoNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigoNfRetorno.Multiline = False
        Me.txtCodigoNfRetorno.Name = "txtCodigoNfRetorno"
        Me.txtCodigoNfRetorno.NoBorderReadOnly = False
        Me.txtCodigoNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigoNfRetorno.ReadOnly = False
        Me.txtCodigoNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigoNfRetorno.SelTextNoFoco = False
        Me.txtCodigoNfRetorno.Size = New System.Drawing.Size(176, 20)
        Me.txtCodigoNfRetorno.SomenteMaiusculas = True
        Me.txtCodigoNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCodigoNfRetorno.TabIndex = 4
        Me.txtCodigoNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoNfRetorno.TextMask = ""
        Me.txtCodigoNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCodigoNfRetorno.ToolTipText = ""
        '
        'txtNumeroNfRetorno
        '
        Me.txtNumeroNfRetorno.AcceptsReturn = False
        Me.txtNumeroNfRetorno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNfRetorno.CaracteresAceitos = ""
        Me.txtNumeroNfRetorno.CaracteresNaoAceitos = ""
        Me.txtNumeroNfRetorno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumeroNfRetorno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfRetorno.LabelText = "Número:"
        Me.txtNumeroNfRetorno.LeftControl = 85
        Me.txtNumeroNfRetorno.Location = New System.Drawing.Point(214, 45)
        Me.txtNumeroNfRetorno.Mask = ""
        Me.txtNumeroNfRetorno.MaxLength = 15
        Me.txtNumeroNfRetorno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroNfRetorno.Multiline = False
        Me.txtNumeroNfRetorno.Name = "txtNumeroNfRetorno"
        Me.txtNumeroNfRetorno.NoBorderReadOnly = False
        Me.txtNumeroNfRetorno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroNfRetorno.ReadOnly = False
        Me.txtNumeroNfRetorno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNfRetorno.SelTextNoFoco = False
        Me.txtNumeroNfRetorno.Size = New System.Drawing.Size(204, 20)
        Me.txtNumeroNfRetorno.SomenteMaiusculas = True
        Me.txtNumeroNfRetorno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNumeroNfRetorno.TabIndex = 4
        Me.txtNumeroNfRetorno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfRetorno.TextMask = ""
        Me.txtNumeroNfRetorno.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNumeroNfRetorno.ToolTipText = ""
        '
        'gpbNotaFiscalSaida
        '
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtTipoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtSerieNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtDataEmissaoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtOperacaoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtChaveNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtCFOPNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtNumeroNfSaida)
        Me.gpbNotaFiscalSaida.Location = New System.Drawing.Point(12, 86)
        Me.gpbNotaFiscalSaida.Name = "gpbNotaFiscalSaida"
        Me.gpbNotaFiscalSaida.Size = New System.Drawing.Size(731, 97)
        Me.gpbNotaFiscalSaida.TabIndex = 1
        Me.gpbNotaFiscalSaida.TabStop = False
        Me.gpbNotaFiscalSaida.Text = "Nota Fiscal Saida"
        '
        'txtSerieNfSaida
        '
        Me.txtSerieNfSaida.AcceptsReturn = False
        Me.txtSerieNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerieNfSaida.CaracteresAceitos = ""
        Me.txtSerieNfSaida.CaracteresNaoAceitos = ""
        Me.txtSerieNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSerieNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfSaida.LabelText = "Série:"
        Me.txtSerieNfSaida.LeftControl = 85
        Me.txtSerieNfSaida.Location = New System.Drawing.Point(460, 45)
        Me.txtSerieNfSaida.Mask = ""
        Me.txtSerieNfSaida.MaxLength = 3
        Me.txtSerieNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerieNfSaida.Multiline = False
        Me.txtSerieNfSaida.Name = "txtSerieNfSaida"
        Me.txtSerieNfSaida.NoBorderReadOnly = False
        Me.txtSerieNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerieNfSaida.ReadOnly = False
        Me.txtSerieNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerieNfSaida.SelTextNoFoco = False
        Me.txtSerieNfSaida.Size = New System.Drawing.Size(145, 20)
        Me.txtSerieNfSaida.SomenteMaiusculas = True
        Me.txtSerieNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtSerieNfSaida.TabIndex = 5
        Me.txtSerieNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfSaida.TextMask = ""
        Me.txtSerieNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtSerieNfSaida.ToolTipText = ""
        '
        'txtDataEmissaoNfSaida
        '
        Me.txtDataEmissaoNfSaida.AcceptsReturn = False
        Me.txtDataEmissaoNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataEmissaoNfSaida.CaracteresAceitos = ""
        Me.txtDataEmissaoNfSaida.CaracteresNaoAceitos = ""
        Me.txtDataEmissaoNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataEmissaoNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfSaida.LabelText = "Data Emissão:"
        Me.txtDataEmissaoNfSaida.LeftControl = 85
        Me.txtDataEmissaoNfSaida.Location = New System.Drawing.Point(460, 19)
        Me.txtDataEmissaoNfSaida.Mask = ""
        Me.txtDataEmissaoNfSaida.MaxLength = 15
        Me.txtDataEmissaoNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataEmissaoNfSaida.Multiline = False
        Me.txtDataEmissaoNfSaida.Name = "txtDataEmissaoNfSaida"
        Me.txtDataEmissaoNfSaida.NoBorderReadOnly = False
        Me.txtDataEmissaoNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataEmissaoNfSaida.ReadOnly = False
        Me.txtDataEmissaoNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataEmissaoNfSaida.SelTextNoFoco = False
        Me.txtDataEmissaoNfSaida.Size = New System.Drawing.Size(176, 20)
        Me.txtDataEmissaoNfSaida.SomenteMaiusculas = True
        Me.txtDataEmissaoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataEmissaoNfSaida.TabIndex = 0
        Me.txtDataEmissaoNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfSaida.TextMask = ""
        Me.txtDataEmissaoNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Data
        Me.txtDataEmissaoNfSaida.ToolTipText = ""
        '
        'txtOperacaoNfSaida
        '
        Me.txtOperacaoNfSaida.AcceptsReturn = False
        Me.txtOperacaoNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperacaoNfSaida.CaracteresAceitos = ""
        Me.txtOperacaoNfSaida.CaracteresNaoAceitos = ""
        Me.txtOperacaoNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperacaoNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfSaida.LabelText = "Tipo Operação:"
        Me.txtOperacaoNfSaida.LeftControl = 86
        Me.txtOperacaoNfSaida.Location = New System.Drawing.Point(214, 19)
        Me.txtOperacaoNfSaida.Mask = ""
        Me.txtOperacaoNfSaida.MaxLength = 15
        Me.txtOperacaoNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperacaoNfSaida.Multiline = False
        Me.txtOperacaoNfSaida.Name = "txtOperacaoNfSaida"
        Me.txtOperacaoNfSaida.NoBorderReadOnly = False
        Me.txtOperacaoNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperacaoNfSaida.ReadOnly = False
        Me.txtOperacaoNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperacaoNfSaida.SelTextNoFoco = False
        Me.txtOperacaoNfSaida.Size = New System.Drawing.Size(204, 20)
        Me.txtOperacaoNfSaida.SomenteMaiusculas = True
        Me.txtOperacaoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtOperacaoNfSaida.TabIndex = 0
        Me.txtOperacaoNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfSaida.TextMask = ""
        Me.txtOperacaoNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtOperacaoNfSaida.ToolTipText = ""
        '
        'txtChaveNfSaida
        '
        Me.txtChaveNfSaida.AcceptsReturn = False
        Me.txtChaveNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveNfSaida.CaracteresAceitos = ""
        Me.txtChaveNfSaida.CaracteresNaoAceitos = ""
        Me.txtChaveNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtChaveNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfSaida.LabelText = "Chave NFe:"
        Me.txtChaveNfSaida.LeftControl = 85
        Me.txtChaveNfSaida.Location = New System.Drawing.Point(6, 71)
        Me.txtChaveNfSaida.Mask = ""
        Me.txtChaveNfSaida.MaxLength = 44
        Me.txtChaveNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChaveNfSaida.Multiline = False
        Me.txtChaveNfSaida.Name = "txtChaveNfSaida"
        Me.txtChaveNfSaida.NoBorderReadOnly = False
        Me.txtChaveNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveNfSaida.ReadOnly = False
        Me.txtChaveNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveNfSaida.SelTextNoFoco = False
        Me.txtChaveNfSaida.Size = New System.Drawing.Size(412, 20)
        Me.txtChaveNfSaida.SomenteMaiusculas = True
        Me.txtChaveNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtChaveNfSaida.TabIndex = 6
        Me.txtChaveNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfSaida.TextMask = ""
        Me.txtChaveNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.ChaveNFE
        Me.txtChaveNfSaida.ToolTipText = ""
        '
        'txtCFOPNfSaida
        '
        Me.txtCFOPNfSaida.AcceptsReturn = False
        Me.txtCFOPNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCFOPNfSaida.CaracteresAceitos = ""
        Me.txtCFOPNfSaida.CaracteresNaoAceitos = ""
        Me.txtCFOPNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCFOPNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCFOPNfSaida.LabelText = "CFOP:"
        Me.txtCFOPNfSaida.LeftControl = 85
        Me.txtCFOPNfSaida.Location = New System.Drawing.Point(6, 45)
        Me.txtCFOPNfSaida.Mask = ""
        Me.txtCFOPNfSaida.MaxLength = 10
        Me.txtCFOPNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCFOPNfSaida.Multiline = False
        Me.txtCFOPNfSaida.Name = "txtCFOPNfSaida"
        Me.txtCFOPNfSaida.NoBorderReadOnly = False
        Me.txtCFOPNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCFOPNfSaida.ReadOnly = False
        Me.txtCFOPNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCFOPNfSaida.SelTextNoFoco = False
        Me.txtCFOPNfSaida.Size = New System.Drawing.Size(176, 20)
        Me.txtCFOPNfSaida.SomenteMaiusculas = True
        Me.txtCFOPNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCFOPNfSaida.TabIndex = 1
        Me.txtCFOPNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCFOPNfSaida.TextMask = ""
        Me.txtCFOPNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtCFOPNfSaida.ToolTipText = ""
        '
        'txtNumeroNfSaida
        '
        Me.txtNumeroNfSaida.AcceptsReturn = False
        Me.txtNumeroNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNfSaida.CaracteresAceitos = ""
        Me.txtNumeroNfSaida.CaracteresNaoAceitos = ""
        Me.txtNumeroNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumeroNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfSaida.LabelText = "Número:"
        Me.txtNumeroNfSaida.LeftControl = 85
        Me.txtNumeroNfSaida.Location = New System.Drawing.Point(214, 45)
        Me.txtNumeroNfSaida.Mask = ""
        Me.txtNumeroNfSaida.MaxLength = 15
        Me.txtNumeroNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroNfSaida.Multiline = False
        Me.txtNumeroNfSaida.Name = "txtNumeroNfSaida"
        Me.txtNumeroNfSaida.NoBorderReadOnly = False
        Me.txtNumeroNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroNfSaida.ReadOnly = False
        Me.txtNumeroNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNfSaida.SelTextNoFoco = False
        Me.txtNumeroNfSaida.Size = New System.Drawing.Size(204, 20)
        Me.txtNumeroNfSaida.SomenteMaiusculas = True
        Me.txtNumeroNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNumeroNfSaida.TabIndex = 4
        Me.txtNumeroNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfSaida.TextMask = ""
        Me.txtNumeroNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNumeroNfSaida.ToolTipText = ""
        '
        'pnlBase
        '
        Me.pnlBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBase.Location = New System.Drawing.Point(0, 449)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(799, 32)
        Me.pnlBase.TabIndex = 4
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'dtgItensNfSaida
        '
        Me.dtgItensNfSaida.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dtgItensNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtgItensNfSaida.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgItensNfSaida.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCheckBox, Me.colNroIntEstoque, Me.colComponente, Me.colPlacaChassi, Me.colMarcaModeloAno, Me.colObservacao})
        Me.dtgItensNfSaida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgItensNfSaida.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgItensNfSaida.Location = New System.Drawing.Point(0, 200)
        Me.dtgItensNfSaida.Name = "dtgItensNfSaida"
        Me.dtgItensNfSaida.RowHeadersWidth = 24
        Me.dtgItensNfSaida.Size = New System.Drawing.Size(799, 249)
        Me.dtgItensNfSaida.TabIndex = 0
        '
        'colCheckBox
        '
        Me.colCheckBox.HeaderText = ""
        Me.colCheckBox.Name = "colCheckBox"
        Me.colCheckBox.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colCheckBox.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colCheckBox.Width = 20
        '
        'colNroIntEstoque
        '
        Me.colNroIntEstoque.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colNroIntEstoque.DataPropertyName = "nroSequencialCdv"
        Me.colNroIntEstoque.HeaderText = "Código"
        Me.colNroIntEstoque.Name = "colNroIntEstoque"
        Me.colNroIntEstoque.Width = 50
        '
        'colComponente
        '
        Me.colComponente.HeaderText = "Componente"
        Me.colComponente.Name = "colComponente"
        Me.colComponente.ReadOnly = True
        Me.colComponente.Width = 200
        '
        'colPlacaChassi
        '
        Me.colPlacaChassi.HeaderText = "Placa/Chassi"
        Me.colPlacaChassi.Name = "colPlacaChassi"
        Me.colPlacaChassi.ReadOnly = True
        Me.colPlacaChassi.Width = 160
        '
        'colMarcaModeloAno
        '
        Me.colMarcaModeloAno.HeaderText = "Marca/Modelo/Ano"
        Me.colMarcaModeloAno.Name = "colMarcaModeloAno"
        Me.colMarcaModeloAno.ReadOnly = True
        Me.colMarcaModeloAno.Width = 200
        '
        'colObservacao
        '
        Me.colObservacao.HeaderText = "Observação"
        Me.colObservacao.Name = "colObservacao"
        Me.colObservacao.ReadOnly = True
        '
        'txtTipoNfSaida
        '
        Me.txtTipoNfSaida.AcceptsReturn = False
        Me.txtTipoNfSaida.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoNfSaida.CaracteresAceitos = ""
        Me.txtTipoNfSaida.CaracteresNaoAceitos = ""
        Me.txtTipoNfSaida.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoNfSaida.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfSaida.LabelText = "Tipo Nota:"
        Me.txtTipoNfSaida.LeftControl = 85
        Me.txtTipoNfSaida.Location = New System.Drawing.Point(6, 19)
        Me.txtTipoNfSaida.Mask = ""
        Me.txtTipoNfSaida.MaxLength = 15
        Me.txtTipoNfSaida.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoNfSaida.Multiline = False
        Me.txtTipoNfSaida.Name = "txtTipoNfSaida"
        Me.txtTipoNfSaida.NoBorderReadOnly = False
        Me.txtTipoNfSaida.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoNfSaida.ReadOnly = False
        Me.txtTipoNfSaida.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoNfSaida.SelTextNoFoco = False
        Me.txtTipoNfSaida.Size = New System.Drawing.Size(176, 20)
        Me.txtTipoNfSaida.SomenteMaiusculas = True
        Me.txtTipoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtTipoNfSaida.TabIndex = 6
        Me.txtTipoNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfSaida.TextMask = ""
        Me.txtTipoNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Enumerado
        Me.txtTipoNfSaida.ToolTipText = ""
        '
        'FrmItensNotaFiscalRetorno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 481)
        Me.Controls.Add(Me.dtgItensNfSaida)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Name = "FrmItensNotaFiscalRetorno"
        Me.Text = "FrmNotaFiscalSaida"
        Me.pnlBotoes.ResumeLayout(False)
        Me.pnlFiltros.ResumeLayout(False)
        Me.gpbNotaFiscalRetorno.ResumeLayout(False)
        Me.gpbNotaFiscalSaida.ResumeLayout(False)
        CType(Me.dtgItensNfSaida, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents gpbNotaFiscalSaida As System.Windows.Forms.GroupBox
    Friend WithEvents txtSerieNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCFOPNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumeroNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlBase As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents dtgItensNfSaida As System.Windows.Forms.DataGridView
    Friend WithEvents btnDetalhes As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtChaveNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtOperacaoNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents gpbNotaFiscalRetorno As System.Windows.Forms.GroupBox
    Friend WithEvents txtSerieNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipoNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumeroNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtOperacaoNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigoNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataEmissaoNfRetorno As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataEmissaoNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents colCheckBox As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colNroIntEstoque As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colComponente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPlacaChassi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMarcaModeloAno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colObservacao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtTipoNfSaida As NorteNix.Controls.Gerais.prMask
End Class
