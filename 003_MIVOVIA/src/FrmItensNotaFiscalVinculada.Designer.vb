<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmItensNotaFiscalVinculada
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
        Me.components = New System.ComponentModel.Container
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.gpbNotaFiscalRetorno = New System.Windows.Forms.GroupBox
        Me.txtSerieNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtDataEmissaoNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtOperacaoNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtTipoNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtChaveNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigoNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.txtNumeroNfCompra = New NorteNix.Controls.Gerais.prMask
        Me.gpbNotaFiscalSaida = New System.Windows.Forms.GroupBox
        Me.txtTipoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtDataEmissaoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtOperacaoNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.txtChaveNfSaida = New NorteNix.Controls.Gerais.prMask
        Me.pnlBase = New System.Windows.Forms.Panel
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgItensNfSaida = New System.Windows.Forms.DataGridView
        Me.colComponente = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAcoplado = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPlacaChassi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMarcaModeloAno = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.pnlBotoes.Controls.Add(Me.prOk)
        Me.pnlBotoes.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlBotoes.Location = New System.Drawing.Point(799, 0)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(89, 481)
        Me.pnlBotoes.TabIndex = 1
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.rgMedio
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
        Me.pnlFiltros.Size = New System.Drawing.Size(799, 192)
        Me.pnlFiltros.TabIndex = 2
        '
        'gpbNotaFiscalRetorno
        '
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtSerieNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtDataEmissaoNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtOperacaoNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtTipoNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtChaveNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtCodigoNfCompra)
        Me.gpbNotaFiscalRetorno.Controls.Add(Me.txtNumeroNfCompra)
        Me.gpbNotaFiscalRetorno.Location = New System.Drawing.Point(12, 5)
        Me.gpbNotaFiscalRetorno.Name = "gpbNotaFiscalRetorno"
        Me.gpbNotaFiscalRetorno.Size = New System.Drawing.Size(731, 97)
        Me.gpbNotaFiscalRetorno.TabIndex = 1
        Me.gpbNotaFiscalRetorno.TabStop = False
        Me.gpbNotaFiscalRetorno.Text = "Nota Fiscal Compra"
        '
        'txtSerieNfCompra
        '
        Me.txtSerieNfCompra.AcceptsReturn = False
        Me.txtSerieNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSerieNfCompra.CaracteresAceitos = ""
        Me.txtSerieNfCompra.CaracteresNaoAceitos = ""
        Me.txtSerieNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtSerieNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfCompra.LabelText = "Série:"
        Me.txtSerieNfCompra.LeftControl = 85
        Me.txtSerieNfCompra.Location = New System.Drawing.Point(460, 45)
        Me.txtSerieNfCompra.Mask = ""
        Me.txtSerieNfCompra.MaxLength = 3
        Me.txtSerieNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSerieNfCompra.Multiline = False
        Me.txtSerieNfCompra.Name = "txtSerieNfCompra"
        Me.txtSerieNfCompra.NoBorderReadOnly = False
        Me.txtSerieNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSerieNfCompra.ReadOnly = False
        Me.txtSerieNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSerieNfCompra.SelTextNoFoco = False
        Me.txtSerieNfCompra.Size = New System.Drawing.Size(145, 20)
        Me.txtSerieNfCompra.SomenteMaiusculas = True
        Me.txtSerieNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtSerieNfCompra.TabIndex = 5
        Me.txtSerieNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSerieNfCompra.TextMask = ""
        Me.txtSerieNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtSerieNfCompra.ToolTipText = ""
        '
        'txtDataEmissaoNfCompra
        '
        Me.txtDataEmissaoNfCompra.AcceptsReturn = False
        Me.txtDataEmissaoNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataEmissaoNfCompra.CaracteresAceitos = ""
        Me.txtDataEmissaoNfCompra.CaracteresNaoAceitos = ""
        Me.txtDataEmissaoNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataEmissaoNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfCompra.LabelText = "Data Emissão:"
        Me.txtDataEmissaoNfCompra.LeftControl = 85
        Me.txtDataEmissaoNfCompra.Location = New System.Drawing.Point(460, 19)
        Me.txtDataEmissaoNfCompra.Mask = ""
        Me.txtDataEmissaoNfCompra.MaxLength = 15
        Me.txtDataEmissaoNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataEmissaoNfCompra.Multiline = False
        Me.txtDataEmissaoNfCompra.Name = "txtDataEmissaoNfCompra"
        Me.txtDataEmissaoNfCompra.NoBorderReadOnly = False
        Me.txtDataEmissaoNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataEmissaoNfCompra.ReadOnly = False
        Me.txtDataEmissaoNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataEmissaoNfCompra.SelTextNoFoco = False
        Me.txtDataEmissaoNfCompra.Size = New System.Drawing.Size(176, 20)
        Me.txtDataEmissaoNfCompra.SomenteMaiusculas = True
        Me.txtDataEmissaoNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtDataEmissaoNfCompra.TabIndex = 0
        Me.txtDataEmissaoNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataEmissaoNfCompra.TextMask = ""
        Me.txtDataEmissaoNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Data
        Me.txtDataEmissaoNfCompra.ToolTipText = ""
        '
        'txtOperacaoNfCompra
        '
        Me.txtOperacaoNfCompra.AcceptsReturn = False
        Me.txtOperacaoNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperacaoNfCompra.CaracteresAceitos = ""
        Me.txtOperacaoNfCompra.CaracteresNaoAceitos = ""
        Me.txtOperacaoNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperacaoNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfCompra.LabelText = "Tipo Operação:"
        Me.txtOperacaoNfCompra.LeftControl = 85
        Me.txtOperacaoNfCompra.Location = New System.Drawing.Point(214, 19)
        Me.txtOperacaoNfCompra.Mask = ""
        Me.txtOperacaoNfCompra.MaxLength = 15
        Me.txtOperacaoNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperacaoNfCompra.Multiline = False
        Me.txtOperacaoNfCompra.Name = "txtOperacaoNfCompra"
        Me.txtOperacaoNfCompra.NoBorderReadOnly = False
        Me.txtOperacaoNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperacaoNfCompra.ReadOnly = False
        Me.txtOperacaoNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperacaoNfCompra.SelTextNoFoco = False
        Me.txtOperacaoNfCompra.Size = New System.Drawing.Size(204, 20)
        Me.txtOperacaoNfCompra.SomenteMaiusculas = True
        Me.txtOperacaoNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtOperacaoNfCompra.TabIndex = 0
        Me.txtOperacaoNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfCompra.TextMask = ""
        Me.txtOperacaoNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Alpha
        Me.txtOperacaoNfCompra.ToolTipText = ""
        '
        'txtTipoNfCompra
        '
        Me.txtTipoNfCompra.AcceptsReturn = False
        Me.txtTipoNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipoNfCompra.CaracteresAceitos = ""
        Me.txtTipoNfCompra.CaracteresNaoAceitos = ""
        Me.txtTipoNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtTipoNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfCompra.LabelText = "Tipo Nota:"
        Me.txtTipoNfCompra.LeftControl = 85
        Me.txtTipoNfCompra.Location = New System.Drawing.Point(6, 19)
        Me.txtTipoNfCompra.Mask = ""
        Me.txtTipoNfCompra.MaxLength = 15
        Me.txtTipoNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipoNfCompra.Multiline = False
        Me.txtTipoNfCompra.Name = "txtTipoNfCompra"
        Me.txtTipoNfCompra.NoBorderReadOnly = False
        Me.txtTipoNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipoNfCompra.ReadOnly = False
        Me.txtTipoNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipoNfCompra.SelTextNoFoco = False
        Me.txtTipoNfCompra.Size = New System.Drawing.Size(176, 20)
        Me.txtTipoNfCompra.SomenteMaiusculas = True
        Me.txtTipoNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoNfCompra.TabIndex = 0
        Me.txtTipoNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfCompra.TextMask = ""
        Me.txtTipoNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Alpha
        Me.txtTipoNfCompra.ToolTipText = ""
        '
        'txtChaveNfCompra
        '
        Me.txtChaveNfCompra.AcceptsReturn = False
        Me.txtChaveNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChaveNfCompra.CaracteresAceitos = ""
        Me.txtChaveNfCompra.CaracteresNaoAceitos = ""
        Me.txtChaveNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtChaveNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfCompra.LabelText = "Chave NFe:"
        Me.txtChaveNfCompra.LeftControl = 85
        Me.txtChaveNfCompra.Location = New System.Drawing.Point(6, 71)
        Me.txtChaveNfCompra.Mask = ""
        Me.txtChaveNfCompra.MaxLength = 44
        Me.txtChaveNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChaveNfCompra.Multiline = False
        Me.txtChaveNfCompra.Name = "txtChaveNfCompra"
        Me.txtChaveNfCompra.NoBorderReadOnly = False
        Me.txtChaveNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChaveNfCompra.ReadOnly = False
        Me.txtChaveNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChaveNfCompra.SelTextNoFoco = False
        Me.txtChaveNfCompra.Size = New System.Drawing.Size(412, 20)
        Me.txtChaveNfCompra.SomenteMaiusculas = True
        Me.txtChaveNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtChaveNfCompra.TabIndex = 6
        Me.txtChaveNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfCompra.TextMask = ""
        Me.txtChaveNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Letras_Numeros
        Me.txtChaveNfCompra.ToolTipText = ""
        '
        'txtCodigoNfCompra
        '
        Me.txtCodigoNfCompra.AcceptsReturn = False
        Me.txtCodigoNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigoNfCompra.CaracteresAceitos = ""
        Me.txtCodigoNfCompra.CaracteresNaoAceitos = ""
        Me.txtCodigoNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCodigoNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoNfCompra.LabelText = "Código NF:"
        Me.txtCodigoNfCompra.LeftControl = 85
        Me.txtCodigoNfCompra.Location = New System.Drawing.Point(6, 45)
        Me.txtCodigoNfCompra.Mask = ""
        Me.txtCodigoNfCompra.MaxLength = 15
        Me.txtCodigoNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigoNfCompra.Multiline = False
        Me.txtCodigoNfCompra.Name = "txtCodigoNfCompra"
        Me.txtCodigoNfCompra.NoBorderReadOnly = False
        Me.txtCodigoNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigoNfCompra.ReadOnly = False
        Me.txtCodigoNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigoNfCompra.SelTextNoFoco = False
        Me.txtCodigoNfCompra.Size = New System.Drawing.Size(176, 20)
        Me.txtCodigoNfCompra.SomenteMaiusculas = True
        Me.txtCodigoNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCodigoNfCompra.TabIndex = 4
        Me.txtCodigoNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoNfCompra.TextMask = ""
        Me.txtCodigoNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtCodigoNfCompra.ToolTipText = ""
        '
        'txtNumeroNfCompra
        '
        Me.txtNumeroNfCompra.AcceptsReturn = False
        Me.txtNumeroNfCompra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumeroNfCompra.CaracteresAceitos = ""
        Me.txtNumeroNfCompra.CaracteresNaoAceitos = ""
        Me.txtNumeroNfCompra.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNumeroNfCompra.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfCompra.LabelText = "Número:"
        Me.txtNumeroNfCompra.LeftControl = 85
        Me.txtNumeroNfCompra.Location = New System.Drawing.Point(214, 45)
        Me.txtNumeroNfCompra.Mask = ""
        Me.txtNumeroNfCompra.MaxLength = 15
        Me.txtNumeroNfCompra.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumeroNfCompra.Multiline = False
        Me.txtNumeroNfCompra.Name = "txtNumeroNfCompra"
        Me.txtNumeroNfCompra.NoBorderReadOnly = False
        Me.txtNumeroNfCompra.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumeroNfCompra.ReadOnly = False
        Me.txtNumeroNfCompra.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumeroNfCompra.SelTextNoFoco = False
        Me.txtNumeroNfCompra.Size = New System.Drawing.Size(204, 20)
        Me.txtNumeroNfCompra.SomenteMaiusculas = True
        Me.txtNumeroNfCompra.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNumeroNfCompra.TabIndex = 4
        Me.txtNumeroNfCompra.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumeroNfCompra.TextMask = ""
        Me.txtNumeroNfCompra.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNumeroNfCompra.ToolTipText = ""
        '
        'gpbNotaFiscalSaida
        '
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtTipoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtDataEmissaoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtOperacaoNfSaida)
        Me.gpbNotaFiscalSaida.Controls.Add(Me.txtChaveNfSaida)
        Me.gpbNotaFiscalSaida.Location = New System.Drawing.Point(12, 108)
        Me.gpbNotaFiscalSaida.Name = "gpbNotaFiscalSaida"
        Me.gpbNotaFiscalSaida.Size = New System.Drawing.Size(731, 75)
        Me.gpbNotaFiscalSaida.TabIndex = 1
        Me.gpbNotaFiscalSaida.TabStop = False
        Me.gpbNotaFiscalSaida.Text = "Nota Fiscal Venda"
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
        Me.txtTipoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtTipoNfSaida.TabIndex = 6
        Me.txtTipoNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipoNfSaida.TextMask = ""
        Me.txtTipoNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Alpha
        Me.txtTipoNfSaida.ToolTipText = ""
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
        Me.txtDataEmissaoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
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
        Me.txtOperacaoNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtOperacaoNfSaida.TabIndex = 0
        Me.txtOperacaoNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperacaoNfSaida.TextMask = ""
        Me.txtOperacaoNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Alpha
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
        Me.txtChaveNfSaida.Location = New System.Drawing.Point(6, 45)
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
        Me.txtChaveNfSaida.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtChaveNfSaida.TabIndex = 6
        Me.txtChaveNfSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChaveNfSaida.TextMask = ""
        Me.txtChaveNfSaida.Tipo = NorteNix.Controls.TipoDigitacao.Letras_Numeros
        Me.txtChaveNfSaida.ToolTipText = ""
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
        Me.dtgItensNfSaida.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colComponente, Me.colAcoplado, Me.colPlacaChassi, Me.colMarcaModeloAno})
        Me.dtgItensNfSaida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgItensNfSaida.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dtgItensNfSaida.Location = New System.Drawing.Point(0, 192)
        Me.dtgItensNfSaida.Name = "dtgItensNfSaida"
        Me.dtgItensNfSaida.RowHeadersWidth = 24
        Me.dtgItensNfSaida.Size = New System.Drawing.Size(799, 257)
        Me.dtgItensNfSaida.TabIndex = 0
        '
        'colComponente
        '
        Me.colComponente.HeaderText = "Componente"
        Me.colComponente.Name = "colComponente"
        Me.colComponente.Width = 200
        '
        'colAcoplado
        '
        Me.colAcoplado.HeaderText = "Acoplado"
        Me.colAcoplado.Name = "colAcoplado"
        '
        'colPlacaChassi
        '
        Me.colPlacaChassi.HeaderText = "Placa/Chassi"
        Me.colPlacaChassi.Name = "colPlacaChassi"
        Me.colPlacaChassi.Width = 160
        '
        'colMarcaModeloAno
        '
        Me.colMarcaModeloAno.HeaderText = "Marca/Modelo/Ano"
        Me.colMarcaModeloAno.Name = "colMarcaModeloAno"
        Me.colMarcaModeloAno.Width = 200
        '
        'FrmItensNotaFiscalVinculada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 481)
        Me.Controls.Add(Me.dtgItensNfSaida)
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.pnlFiltros)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Name = "FrmItensNotaFiscalVinculada"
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
    Friend WithEvents pnlBase As System.Windows.Forms.Panel
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents dtgItensNfSaida As System.Windows.Forms.DataGridView
    Friend WithEvents txtChaveNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtOperacaoNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents gpbNotaFiscalRetorno As System.Windows.Forms.GroupBox
    Friend WithEvents txtSerieNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipoNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumeroNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtOperacaoNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigoNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataEmissaoNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataEmissaoNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipoNfSaida As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtChaveNfCompra As NorteNix.Controls.Gerais.prMask
    Friend WithEvents colComponente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAcoplado As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPlacaChassi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMarcaModeloAno As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
