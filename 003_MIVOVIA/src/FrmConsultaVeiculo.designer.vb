Partial Class FrmConsultaVeiculo
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gpbPesquisar = New System.Windows.Forms.GroupBox()
        Me.txtPesqMotor = New NorteNix.Controls.Gerais.prMask()
        Me.txtPesqChassi = New NorteNix.Controls.Veiculos.VeiChassi()
        Me.txtPesqPlaca = New NorteNix.Controls.Veiculos.VeiPlaca()
        Me.tabBaseBin = New System.Windows.Forms.TabPage()
        Me.txtInfoRestricao2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtInfoHorario2 = New System.Windows.Forms.Label()
        Me.txtSituacao2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtLotacao2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCapCarga2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCilindradas2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtPotencia2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtEspecie2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtMontagem2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtMunicipio2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtChassi2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtUF2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtRemarcado2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtProcedencia2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtRenavam2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtPlaca2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtPbt2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCmt2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCategoria2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtTipo2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCor2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCombustivel2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtAno2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarcaModelo2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtEixoAux2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtEixoTras2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumEixos2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumCarroceria2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCarroceria2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtCxCambio2 = New NorteNix.Controls.Gerais.prMask()
        Me.txtMotor2 = New NorteNix.Controls.Gerais.prMask()
        Me.tabBaseUf = New System.Windows.Forms.TabPage()
        Me.txtInfoHorario = New System.Windows.Forms.Label()
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtLotacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtCapCarga = New NorteNix.Controls.Gerais.prMask()
        Me.txtCilindradas = New NorteNix.Controls.Gerais.prMask()
        Me.txtPotencia = New NorteNix.Controls.Gerais.prMask()
        Me.txtInfoRestricao = New NorteNix.Controls.Gerais.prMask()
        Me.txtEspecie = New NorteNix.Controls.Gerais.prMask()
        Me.txtMontagem = New NorteNix.Controls.Gerais.prMask()
        Me.txtMunicipio = New NorteNix.Controls.Gerais.prMask()
        Me.txtChassi = New NorteNix.Controls.Gerais.prMask()
        Me.txtUF = New NorteNix.Controls.Gerais.prMask()
        Me.txtRemarcado = New NorteNix.Controls.Gerais.prMask()
        Me.txtProcedencia = New NorteNix.Controls.Gerais.prMask()
        Me.txtRenavam = New NorteNix.Controls.Gerais.prMask()
        Me.txtPlaca = New NorteNix.Controls.Gerais.prMask()
        Me.txtPbt = New NorteNix.Controls.Gerais.prMask()
        Me.txtCmt = New NorteNix.Controls.Gerais.prMask()
        Me.txtCategoria = New NorteNix.Controls.Gerais.prMask()
        Me.txtTipo = New NorteNix.Controls.Gerais.prMask()
        Me.txtCor = New NorteNix.Controls.Gerais.prMask()
        Me.txtCombustivel = New NorteNix.Controls.Gerais.prMask()
        Me.txtAno = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarcaModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtEixoAux = New NorteNix.Controls.Gerais.prMask()
        Me.txtEixoTras = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumEixos = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumCarroceria = New NorteNix.Controls.Gerais.prMask()
        Me.txtCarroceria = New NorteNix.Controls.Gerais.prMask()
        Me.txtCxCambio = New NorteNix.Controls.Gerais.prMask()
        Me.txtMotor = New NorteNix.Controls.Gerais.prMask()
        Me.tabInformacoes = New System.Windows.Forms.TabControl()
        Me.cboCriterio = New NorteNix.Controls.Gerais.prCombo()
        Me.txtPesqCaixa = New NorteNix.Controls.Gerais.prMask()
        Me.gpbPesquisar.SuspendLayout()
        Me.tabBaseBin.SuspendLayout()
        Me.tabBaseUf.SuspendLayout()
        Me.tabInformacoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.l75
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(675, 12)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Pesquisar"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 1
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gpbPesquisar
        '
        Me.gpbPesquisar.Controls.Add(Me.txtPesqCaixa)
        Me.gpbPesquisar.Controls.Add(Me.cboCriterio)
        Me.gpbPesquisar.Controls.Add(Me.txtPesqMotor)
        Me.gpbPesquisar.Controls.Add(Me.txtPesqChassi)
        Me.gpbPesquisar.Controls.Add(Me.txtPesqPlaca)
        Me.gpbPesquisar.Location = New System.Drawing.Point(6, 6)
        Me.gpbPesquisar.Name = "gpbPesquisar"
        Me.gpbPesquisar.Size = New System.Drawing.Size(663, 76)
        Me.gpbPesquisar.TabIndex = 0
        Me.gpbPesquisar.TabStop = False
        Me.gpbPesquisar.Text = "Pesquisar Informações"
        '
        'txtPesqMotor
        '
        Me.txtPesqMotor.AcceptsReturn = False
        Me.txtPesqMotor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPesqMotor.CaracteresAceitos = ""
        Me.txtPesqMotor.CaracteresNaoAceitos = ""
        Me.txtPesqMotor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPesqMotor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqMotor.LabelText = "Motor:"
        Me.txtPesqMotor.LeftControl = 50
        Me.txtPesqMotor.Location = New System.Drawing.Point(265, 29)
        Me.txtPesqMotor.Mask = ""
        Me.txtPesqMotor.MaxLength = 0
        Me.txtPesqMotor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPesqMotor.Multiline = False
        Me.txtPesqMotor.Name = "txtPesqMotor"
        Me.txtPesqMotor.NoBorderReadOnly = False
        Me.txtPesqMotor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPesqMotor.ReadOnly = False
        Me.txtPesqMotor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPesqMotor.SelTextNoFoco = False
        Me.txtPesqMotor.Size = New System.Drawing.Size(224, 20)
        Me.txtPesqMotor.SomenteMaiusculas = True
        Me.txtPesqMotor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPesqMotor.TabIndex = 2
        Me.txtPesqMotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqMotor.TextMask = ""
        Me.txtPesqMotor.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPesqMotor.ToolTipText = ""
        '
        'txtPesqChassi
        '
        Me.txtPesqChassi.AceitaAsterisco = False
        Me.txtPesqChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqChassi.LabelText = "Chassi:"
        Me.txtPesqChassi.LeftControl = 50
        Me.txtPesqChassi.Location = New System.Drawing.Point(265, 29)
        Me.txtPesqChassi.Name = "txtPesqChassi"
        Me.txtPesqChassi.ReadOnly = False
        Me.txtPesqChassi.Size = New System.Drawing.Size(224, 21)
        Me.txtPesqChassi.TabIndex = 1
        Me.txtPesqChassi.Tipo = NorteNix.Controls.TipoDigitacao.Todos
        Me.txtPesqChassi.ToolTipText = ""
        '
        'txtPesqPlaca
        '
        Me.txtPesqPlaca.Estrangeira = False
        Me.txtPesqPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqPlaca.LabelText = "Placa:"
        Me.txtPesqPlaca.LeftControl = 50
        Me.txtPesqPlaca.Location = New System.Drawing.Point(265, 29)
        Me.txtPesqPlaca.Name = "txtPesqPlaca"
        Me.txtPesqPlaca.ReadOnly = False
        Me.txtPesqPlaca.Size = New System.Drawing.Size(155, 21)
        Me.txtPesqPlaca.TabIndex = 0
        Me.txtPesqPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Todos
        Me.txtPesqPlaca.ToolTipText = ""
        '
        'tabBaseBin
        '
        Me.tabBaseBin.BackColor = System.Drawing.SystemColors.Control
        Me.tabBaseBin.Controls.Add(Me.txtInfoRestricao2)
        Me.tabBaseBin.Controls.Add(Me.txtInfoHorario2)
        Me.tabBaseBin.Controls.Add(Me.txtSituacao2)
        Me.tabBaseBin.Controls.Add(Me.txtLotacao2)
        Me.tabBaseBin.Controls.Add(Me.txtCapCarga2)
        Me.tabBaseBin.Controls.Add(Me.txtCilindradas2)
        Me.tabBaseBin.Controls.Add(Me.txtPotencia2)
        Me.tabBaseBin.Controls.Add(Me.txtEspecie2)
        Me.tabBaseBin.Controls.Add(Me.txtMontagem2)
        Me.tabBaseBin.Controls.Add(Me.txtMunicipio2)
        Me.tabBaseBin.Controls.Add(Me.txtChassi2)
        Me.tabBaseBin.Controls.Add(Me.txtUF2)
        Me.tabBaseBin.Controls.Add(Me.txtRemarcado2)
        Me.tabBaseBin.Controls.Add(Me.txtProcedencia2)
        Me.tabBaseBin.Controls.Add(Me.txtRenavam2)
        Me.tabBaseBin.Controls.Add(Me.txtPlaca2)
        Me.tabBaseBin.Controls.Add(Me.txtPbt2)
        Me.tabBaseBin.Controls.Add(Me.txtCmt2)
        Me.tabBaseBin.Controls.Add(Me.txtCategoria2)
        Me.tabBaseBin.Controls.Add(Me.txtTipo2)
        Me.tabBaseBin.Controls.Add(Me.txtCor2)
        Me.tabBaseBin.Controls.Add(Me.txtCombustivel2)
        Me.tabBaseBin.Controls.Add(Me.txtAno2)
        Me.tabBaseBin.Controls.Add(Me.txtMarcaModelo2)
        Me.tabBaseBin.Controls.Add(Me.txtEixoAux2)
        Me.tabBaseBin.Controls.Add(Me.txtEixoTras2)
        Me.tabBaseBin.Controls.Add(Me.txtNumEixos2)
        Me.tabBaseBin.Controls.Add(Me.txtNumCarroceria2)
        Me.tabBaseBin.Controls.Add(Me.txtCarroceria2)
        Me.tabBaseBin.Controls.Add(Me.txtCxCambio2)
        Me.tabBaseBin.Controls.Add(Me.txtMotor2)
        Me.tabBaseBin.Location = New System.Drawing.Point(4, 22)
        Me.tabBaseBin.Name = "tabBaseBin"
        Me.tabBaseBin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBaseBin.Size = New System.Drawing.Size(655, 417)
        Me.tabBaseBin.TabIndex = 1
        Me.tabBaseBin.Text = "BASE RENAVAM"
        '
        'txtInfoRestricao2
        '
        Me.txtInfoRestricao2.AcceptsReturn = False
        Me.txtInfoRestricao2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInfoRestricao2.CaracteresAceitos = ""
        Me.txtInfoRestricao2.CaracteresNaoAceitos = ""
        Me.txtInfoRestricao2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInfoRestricao2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfoRestricao2.LabelText = "Restrição:"
        Me.txtInfoRestricao2.LeftControl = 85
        Me.txtInfoRestricao2.Location = New System.Drawing.Point(15, 340)
        Me.txtInfoRestricao2.Mask = ""
        Me.txtInfoRestricao2.MaxLength = 0
        Me.txtInfoRestricao2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInfoRestricao2.Multiline = True
        Me.txtInfoRestricao2.Name = "txtInfoRestricao2"
        Me.txtInfoRestricao2.NoBorderReadOnly = True
        Me.txtInfoRestricao2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInfoRestricao2.ReadOnly = True
        Me.txtInfoRestricao2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInfoRestricao2.SelTextNoFoco = False
        Me.txtInfoRestricao2.Size = New System.Drawing.Size(639, 46)
        Me.txtInfoRestricao2.SomenteMaiusculas = True
        Me.txtInfoRestricao2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtInfoRestricao2.TabIndex = 42
        Me.txtInfoRestricao2.TabStop = False
        Me.txtInfoRestricao2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfoRestricao2.TextMask = "----------"
        Me.txtInfoRestricao2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtInfoRestricao2.ToolTipText = ""
        '
        'txtInfoHorario2
        '
        Me.txtInfoHorario2.AutoSize = True
        Me.txtInfoHorario2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtInfoHorario2.Location = New System.Drawing.Point(205, 395)
        Me.txtInfoHorario2.Name = "txtInfoHorario2"
        Me.txtInfoHorario2.Size = New System.Drawing.Size(0, 13)
        Me.txtInfoHorario2.TabIndex = 41
        '
        'txtSituacao2
        '
        Me.txtSituacao2.AcceptsReturn = False
        Me.txtSituacao2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao2.CaracteresAceitos = ""
        Me.txtSituacao2.CaracteresNaoAceitos = ""
        Me.txtSituacao2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacao2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao2.LabelText = "Situação:"
        Me.txtSituacao2.LeftControl = 85
        Me.txtSituacao2.Location = New System.Drawing.Point(15, 28)
        Me.txtSituacao2.Mask = ""
        Me.txtSituacao2.MaxLength = 0
        Me.txtSituacao2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao2.Multiline = False
        Me.txtSituacao2.Name = "txtSituacao2"
        Me.txtSituacao2.NoBorderReadOnly = True
        Me.txtSituacao2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacao2.ReadOnly = True
        Me.txtSituacao2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao2.SelTextNoFoco = False
        Me.txtSituacao2.Size = New System.Drawing.Size(305, 20)
        Me.txtSituacao2.SomenteMaiusculas = True
        Me.txtSituacao2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtSituacao2.TabIndex = 35
        Me.txtSituacao2.TabStop = False
        Me.txtSituacao2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao2.TextMask = "----------"
        Me.txtSituacao2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtSituacao2.ToolTipText = ""
        '
        'txtLotacao2
        '
        Me.txtLotacao2.AcceptsReturn = False
        Me.txtLotacao2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLotacao2.CaracteresAceitos = ""
        Me.txtLotacao2.CaracteresNaoAceitos = ""
        Me.txtLotacao2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtLotacao2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLotacao2.LabelText = "Lotação:"
        Me.txtLotacao2.LeftControl = 75
        Me.txtLotacao2.Location = New System.Drawing.Point(349, 292)
        Me.txtLotacao2.Mask = ""
        Me.txtLotacao2.MaxLength = 0
        Me.txtLotacao2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLotacao2.Multiline = False
        Me.txtLotacao2.Name = "txtLotacao2"
        Me.txtLotacao2.NoBorderReadOnly = True
        Me.txtLotacao2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLotacao2.ReadOnly = True
        Me.txtLotacao2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLotacao2.SelTextNoFoco = False
        Me.txtLotacao2.Size = New System.Drawing.Size(288, 20)
        Me.txtLotacao2.SomenteMaiusculas = True
        Me.txtLotacao2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtLotacao2.TabIndex = 39
        Me.txtLotacao2.TabStop = False
        Me.txtLotacao2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLotacao2.TextMask = "----------"
        Me.txtLotacao2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtLotacao2.ToolTipText = ""
        '
        'txtCapCarga2
        '
        Me.txtCapCarga2.AcceptsReturn = False
        Me.txtCapCarga2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCapCarga2.CaracteresAceitos = ""
        Me.txtCapCarga2.CaracteresNaoAceitos = ""
        Me.txtCapCarga2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCapCarga2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCapCarga2.LabelText = "Cap. Carga:"
        Me.txtCapCarga2.LeftControl = 75
        Me.txtCapCarga2.Location = New System.Drawing.Point(349, 270)
        Me.txtCapCarga2.Mask = ""
        Me.txtCapCarga2.MaxLength = 0
        Me.txtCapCarga2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCapCarga2.Multiline = False
        Me.txtCapCarga2.Name = "txtCapCarga2"
        Me.txtCapCarga2.NoBorderReadOnly = True
        Me.txtCapCarga2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCapCarga2.ReadOnly = True
        Me.txtCapCarga2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCapCarga2.SelTextNoFoco = False
        Me.txtCapCarga2.Size = New System.Drawing.Size(288, 20)
        Me.txtCapCarga2.SomenteMaiusculas = True
        Me.txtCapCarga2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCapCarga2.TabIndex = 40
        Me.txtCapCarga2.TabStop = False
        Me.txtCapCarga2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCapCarga2.TextMask = "----------"
        Me.txtCapCarga2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCapCarga2.ToolTipText = ""
        '
        'txtCilindradas2
        '
        Me.txtCilindradas2.AcceptsReturn = False
        Me.txtCilindradas2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCilindradas2.CaracteresAceitos = ""
        Me.txtCilindradas2.CaracteresNaoAceitos = ""
        Me.txtCilindradas2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCilindradas2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCilindradas2.LabelText = "Cilindradas:"
        Me.txtCilindradas2.LeftControl = 75
        Me.txtCilindradas2.Location = New System.Drawing.Point(349, 248)
        Me.txtCilindradas2.Mask = ""
        Me.txtCilindradas2.MaxLength = 0
        Me.txtCilindradas2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCilindradas2.Multiline = False
        Me.txtCilindradas2.Name = "txtCilindradas2"
        Me.txtCilindradas2.NoBorderReadOnly = True
        Me.txtCilindradas2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCilindradas2.ReadOnly = True
        Me.txtCilindradas2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCilindradas2.SelTextNoFoco = False
        Me.txtCilindradas2.Size = New System.Drawing.Size(288, 20)
        Me.txtCilindradas2.SomenteMaiusculas = True
        Me.txtCilindradas2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCilindradas2.TabIndex = 38
        Me.txtCilindradas2.TabStop = False
        Me.txtCilindradas2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCilindradas2.TextMask = "----------"
        Me.txtCilindradas2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCilindradas2.ToolTipText = ""
        '
        'txtPotencia2
        '
        Me.txtPotencia2.AcceptsReturn = False
        Me.txtPotencia2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPotencia2.CaracteresAceitos = ""
        Me.txtPotencia2.CaracteresNaoAceitos = ""
        Me.txtPotencia2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPotencia2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPotencia2.LabelText = "Potência:"
        Me.txtPotencia2.LeftControl = 75
        Me.txtPotencia2.Location = New System.Drawing.Point(349, 226)
        Me.txtPotencia2.Mask = ""
        Me.txtPotencia2.MaxLength = 0
        Me.txtPotencia2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPotencia2.Multiline = False
        Me.txtPotencia2.Name = "txtPotencia2"
        Me.txtPotencia2.NoBorderReadOnly = True
        Me.txtPotencia2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPotencia2.ReadOnly = True
        Me.txtPotencia2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPotencia2.SelTextNoFoco = False
        Me.txtPotencia2.Size = New System.Drawing.Size(288, 20)
        Me.txtPotencia2.SomenteMaiusculas = True
        Me.txtPotencia2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPotencia2.TabIndex = 37
        Me.txtPotencia2.TabStop = False
        Me.txtPotencia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPotencia2.TextMask = "----------"
        Me.txtPotencia2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPotencia2.ToolTipText = ""
        '
        'txtEspecie2
        '
        Me.txtEspecie2.AcceptsReturn = False
        Me.txtEspecie2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecie2.CaracteresAceitos = ""
        Me.txtEspecie2.CaracteresNaoAceitos = ""
        Me.txtEspecie2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEspecie2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie2.LabelText = "Espécie:"
        Me.txtEspecie2.LeftControl = 85
        Me.txtEspecie2.Location = New System.Drawing.Point(15, 138)
        Me.txtEspecie2.Mask = ""
        Me.txtEspecie2.MaxLength = 0
        Me.txtEspecie2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecie2.Multiline = False
        Me.txtEspecie2.Name = "txtEspecie2"
        Me.txtEspecie2.NoBorderReadOnly = True
        Me.txtEspecie2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEspecie2.ReadOnly = True
        Me.txtEspecie2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecie2.SelTextNoFoco = False
        Me.txtEspecie2.Size = New System.Drawing.Size(305, 20)
        Me.txtEspecie2.SomenteMaiusculas = True
        Me.txtEspecie2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEspecie2.TabIndex = 21
        Me.txtEspecie2.TabStop = False
        Me.txtEspecie2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie2.TextMask = "----------"
        Me.txtEspecie2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEspecie2.ToolTipText = ""
        '
        'txtMontagem2
        '
        Me.txtMontagem2.AcceptsReturn = False
        Me.txtMontagem2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMontagem2.CaracteresAceitos = ""
        Me.txtMontagem2.CaracteresNaoAceitos = ""
        Me.txtMontagem2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMontagem2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMontagem2.LabelText = "Montagem:"
        Me.txtMontagem2.LeftControl = 85
        Me.txtMontagem2.Location = New System.Drawing.Point(15, 94)
        Me.txtMontagem2.Mask = ""
        Me.txtMontagem2.MaxLength = 0
        Me.txtMontagem2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMontagem2.Multiline = False
        Me.txtMontagem2.Name = "txtMontagem2"
        Me.txtMontagem2.NoBorderReadOnly = True
        Me.txtMontagem2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMontagem2.ReadOnly = True
        Me.txtMontagem2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMontagem2.SelTextNoFoco = False
        Me.txtMontagem2.Size = New System.Drawing.Size(305, 20)
        Me.txtMontagem2.SomenteMaiusculas = True
        Me.txtMontagem2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMontagem2.TabIndex = 23
        Me.txtMontagem2.TabStop = False
        Me.txtMontagem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMontagem2.TextMask = "----------"
        Me.txtMontagem2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMontagem2.ToolTipText = ""
        '
        'txtMunicipio2
        '
        Me.txtMunicipio2.AcceptsReturn = False
        Me.txtMunicipio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMunicipio2.CaracteresAceitos = ""
        Me.txtMunicipio2.CaracteresNaoAceitos = ""
        Me.txtMunicipio2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMunicipio2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio2.LabelText = "Município:"
        Me.txtMunicipio2.LeftControl = 85
        Me.txtMunicipio2.Location = New System.Drawing.Point(15, 72)
        Me.txtMunicipio2.Mask = ""
        Me.txtMunicipio2.MaxLength = 0
        Me.txtMunicipio2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMunicipio2.Multiline = False
        Me.txtMunicipio2.Name = "txtMunicipio2"
        Me.txtMunicipio2.NoBorderReadOnly = True
        Me.txtMunicipio2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMunicipio2.ReadOnly = True
        Me.txtMunicipio2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMunicipio2.SelTextNoFoco = False
        Me.txtMunicipio2.Size = New System.Drawing.Size(305, 20)
        Me.txtMunicipio2.SomenteMaiusculas = True
        Me.txtMunicipio2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMunicipio2.TabIndex = 25
        Me.txtMunicipio2.TabStop = False
        Me.txtMunicipio2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio2.TextMask = "----------"
        Me.txtMunicipio2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMunicipio2.ToolTipText = ""
        '
        'txtChassi2
        '
        Me.txtChassi2.AcceptsReturn = False
        Me.txtChassi2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChassi2.CaracteresAceitos = ""
        Me.txtChassi2.CaracteresNaoAceitos = ""
        Me.txtChassi2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtChassi2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi2.LabelText = "Chassi:"
        Me.txtChassi2.LeftControl = 85
        Me.txtChassi2.Location = New System.Drawing.Point(15, 50)
        Me.txtChassi2.Mask = ""
        Me.txtChassi2.MaxLength = 0
        Me.txtChassi2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChassi2.Multiline = False
        Me.txtChassi2.Name = "txtChassi2"
        Me.txtChassi2.NoBorderReadOnly = True
        Me.txtChassi2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChassi2.ReadOnly = True
        Me.txtChassi2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChassi2.SelTextNoFoco = False
        Me.txtChassi2.Size = New System.Drawing.Size(305, 20)
        Me.txtChassi2.SomenteMaiusculas = True
        Me.txtChassi2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtChassi2.TabIndex = 24
        Me.txtChassi2.TabStop = False
        Me.txtChassi2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi2.TextMask = "----------"
        Me.txtChassi2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtChassi2.ToolTipText = ""
        '
        'txtUF2
        '
        Me.txtUF2.AcceptsReturn = False
        Me.txtUF2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUF2.CaracteresAceitos = ""
        Me.txtUF2.CaracteresNaoAceitos = ""
        Me.txtUF2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtUF2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF2.LabelText = "UF:"
        Me.txtUF2.LeftControl = 75
        Me.txtUF2.Location = New System.Drawing.Point(349, 72)
        Me.txtUF2.Mask = ""
        Me.txtUF2.MaxLength = 0
        Me.txtUF2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUF2.Multiline = False
        Me.txtUF2.Name = "txtUF2"
        Me.txtUF2.NoBorderReadOnly = True
        Me.txtUF2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUF2.ReadOnly = True
        Me.txtUF2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUF2.SelTextNoFoco = False
        Me.txtUF2.Size = New System.Drawing.Size(212, 20)
        Me.txtUF2.SomenteMaiusculas = True
        Me.txtUF2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtUF2.TabIndex = 18
        Me.txtUF2.TabStop = False
        Me.txtUF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF2.TextMask = "----------"
        Me.txtUF2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtUF2.ToolTipText = ""
        '
        'txtRemarcado2
        '
        Me.txtRemarcado2.AcceptsReturn = False
        Me.txtRemarcado2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRemarcado2.CaracteresAceitos = ""
        Me.txtRemarcado2.CaracteresNaoAceitos = ""
        Me.txtRemarcado2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRemarcado2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemarcado2.LabelText = "Remarcado:"
        Me.txtRemarcado2.LeftControl = 75
        Me.txtRemarcado2.Location = New System.Drawing.Point(349, 50)
        Me.txtRemarcado2.Mask = ""
        Me.txtRemarcado2.MaxLength = 0
        Me.txtRemarcado2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRemarcado2.Multiline = False
        Me.txtRemarcado2.Name = "txtRemarcado2"
        Me.txtRemarcado2.NoBorderReadOnly = True
        Me.txtRemarcado2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRemarcado2.ReadOnly = True
        Me.txtRemarcado2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRemarcado2.SelTextNoFoco = False
        Me.txtRemarcado2.Size = New System.Drawing.Size(212, 20)
        Me.txtRemarcado2.SomenteMaiusculas = True
        Me.txtRemarcado2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtRemarcado2.TabIndex = 17
        Me.txtRemarcado2.TabStop = False
        Me.txtRemarcado2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemarcado2.TextMask = "----------"
        Me.txtRemarcado2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtRemarcado2.ToolTipText = ""
        '
        'txtProcedencia2
        '
        Me.txtProcedencia2.AcceptsReturn = False
        Me.txtProcedencia2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcedencia2.CaracteresAceitos = ""
        Me.txtProcedencia2.CaracteresNaoAceitos = ""
        Me.txtProcedencia2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProcedencia2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProcedencia2.LabelText = "Procedência:"
        Me.txtProcedencia2.LeftControl = 75
        Me.txtProcedencia2.Location = New System.Drawing.Point(349, 28)
        Me.txtProcedencia2.Mask = ""
        Me.txtProcedencia2.MaxLength = 0
        Me.txtProcedencia2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProcedencia2.Multiline = False
        Me.txtProcedencia2.Name = "txtProcedencia2"
        Me.txtProcedencia2.NoBorderReadOnly = True
        Me.txtProcedencia2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProcedencia2.ReadOnly = True
        Me.txtProcedencia2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProcedencia2.SelTextNoFoco = False
        Me.txtProcedencia2.Size = New System.Drawing.Size(212, 20)
        Me.txtProcedencia2.SomenteMaiusculas = True
        Me.txtProcedencia2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtProcedencia2.TabIndex = 20
        Me.txtProcedencia2.TabStop = False
        Me.txtProcedencia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProcedencia2.TextMask = "----------"
        Me.txtProcedencia2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtProcedencia2.ToolTipText = ""
        '
        'txtRenavam2
        '
        Me.txtRenavam2.AcceptsReturn = False
        Me.txtRenavam2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRenavam2.CaracteresAceitos = ""
        Me.txtRenavam2.CaracteresNaoAceitos = ""
        Me.txtRenavam2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRenavam2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRenavam2.LabelText = "RENAVAM:"
        Me.txtRenavam2.LeftControl = 75
        Me.txtRenavam2.Location = New System.Drawing.Point(349, 6)
        Me.txtRenavam2.Mask = ""
        Me.txtRenavam2.MaxLength = 0
        Me.txtRenavam2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRenavam2.Multiline = False
        Me.txtRenavam2.Name = "txtRenavam2"
        Me.txtRenavam2.NoBorderReadOnly = True
        Me.txtRenavam2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRenavam2.ReadOnly = True
        Me.txtRenavam2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRenavam2.SelTextNoFoco = False
        Me.txtRenavam2.Size = New System.Drawing.Size(212, 20)
        Me.txtRenavam2.SomenteMaiusculas = True
        Me.txtRenavam2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtRenavam2.TabIndex = 19
        Me.txtRenavam2.TabStop = False
        Me.txtRenavam2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRenavam2.TextMask = "----------"
        Me.txtRenavam2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtRenavam2.ToolTipText = ""
        '
        'txtPlaca2
        '
        Me.txtPlaca2.AcceptsReturn = False
        Me.txtPlaca2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca2.CaracteresAceitos = ""
        Me.txtPlaca2.CaracteresNaoAceitos = ""
        Me.txtPlaca2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPlaca2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca2.LabelText = "Placa:"
        Me.txtPlaca2.LeftControl = 85
        Me.txtPlaca2.Location = New System.Drawing.Point(15, 6)
        Me.txtPlaca2.Mask = ""
        Me.txtPlaca2.MaxLength = 0
        Me.txtPlaca2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca2.Multiline = False
        Me.txtPlaca2.Name = "txtPlaca2"
        Me.txtPlaca2.NoBorderReadOnly = True
        Me.txtPlaca2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPlaca2.ReadOnly = True
        Me.txtPlaca2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca2.SelTextNoFoco = False
        Me.txtPlaca2.Size = New System.Drawing.Size(212, 20)
        Me.txtPlaca2.SomenteMaiusculas = True
        Me.txtPlaca2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPlaca2.TabIndex = 22
        Me.txtPlaca2.TabStop = False
        Me.txtPlaca2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca2.TextMask = "----------"
        Me.txtPlaca2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPlaca2.ToolTipText = ""
        '
        'txtPbt2
        '
        Me.txtPbt2.AcceptsReturn = False
        Me.txtPbt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPbt2.CaracteresAceitos = ""
        Me.txtPbt2.CaracteresNaoAceitos = ""
        Me.txtPbt2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPbt2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPbt2.LabelText = "PBT:"
        Me.txtPbt2.LeftControl = 75
        Me.txtPbt2.Location = New System.Drawing.Point(349, 204)
        Me.txtPbt2.Mask = ""
        Me.txtPbt2.MaxLength = 0
        Me.txtPbt2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPbt2.Multiline = False
        Me.txtPbt2.Name = "txtPbt2"
        Me.txtPbt2.NoBorderReadOnly = True
        Me.txtPbt2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPbt2.ReadOnly = True
        Me.txtPbt2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPbt2.SelTextNoFoco = False
        Me.txtPbt2.Size = New System.Drawing.Size(288, 20)
        Me.txtPbt2.SomenteMaiusculas = True
        Me.txtPbt2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPbt2.TabIndex = 13
        Me.txtPbt2.TabStop = False
        Me.txtPbt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPbt2.TextMask = "----------"
        Me.txtPbt2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPbt2.ToolTipText = ""
        '
        'txtCmt2
        '
        Me.txtCmt2.AcceptsReturn = False
        Me.txtCmt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCmt2.CaracteresAceitos = ""
        Me.txtCmt2.CaracteresNaoAceitos = ""
        Me.txtCmt2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCmt2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCmt2.LabelText = "CMT:"
        Me.txtCmt2.LeftControl = 75
        Me.txtCmt2.Location = New System.Drawing.Point(349, 182)
        Me.txtCmt2.Mask = ""
        Me.txtCmt2.MaxLength = 0
        Me.txtCmt2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCmt2.Multiline = False
        Me.txtCmt2.Name = "txtCmt2"
        Me.txtCmt2.NoBorderReadOnly = True
        Me.txtCmt2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCmt2.ReadOnly = True
        Me.txtCmt2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCmt2.SelTextNoFoco = False
        Me.txtCmt2.Size = New System.Drawing.Size(288, 20)
        Me.txtCmt2.SomenteMaiusculas = True
        Me.txtCmt2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCmt2.TabIndex = 12
        Me.txtCmt2.TabStop = False
        Me.txtCmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCmt2.TextMask = "----------"
        Me.txtCmt2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCmt2.ToolTipText = ""
        '
        'txtCategoria2
        '
        Me.txtCategoria2.AcceptsReturn = False
        Me.txtCategoria2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCategoria2.CaracteresAceitos = ""
        Me.txtCategoria2.CaracteresNaoAceitos = ""
        Me.txtCategoria2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCategoria2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCategoria2.LabelText = "Categoria:"
        Me.txtCategoria2.LeftControl = 75
        Me.txtCategoria2.Location = New System.Drawing.Point(349, 160)
        Me.txtCategoria2.Mask = ""
        Me.txtCategoria2.MaxLength = 0
        Me.txtCategoria2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCategoria2.Multiline = False
        Me.txtCategoria2.Name = "txtCategoria2"
        Me.txtCategoria2.NoBorderReadOnly = True
        Me.txtCategoria2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCategoria2.ReadOnly = True
        Me.txtCategoria2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCategoria2.SelTextNoFoco = False
        Me.txtCategoria2.Size = New System.Drawing.Size(288, 20)
        Me.txtCategoria2.SomenteMaiusculas = True
        Me.txtCategoria2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCategoria2.TabIndex = 11
        Me.txtCategoria2.TabStop = False
        Me.txtCategoria2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCategoria2.TextMask = "----------"
        Me.txtCategoria2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCategoria2.ToolTipText = ""
        '
        'txtTipo2
        '
        Me.txtTipo2.AcceptsReturn = False
        Me.txtTipo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipo2.CaracteresAceitos = ""
        Me.txtTipo2.CaracteresNaoAceitos = ""
        Me.txtTipo2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipo2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipo2.LabelText = "Tipo:"
        Me.txtTipo2.LeftControl = 75
        Me.txtTipo2.Location = New System.Drawing.Point(349, 138)
        Me.txtTipo2.Mask = ""
        Me.txtTipo2.MaxLength = 0
        Me.txtTipo2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipo2.Multiline = False
        Me.txtTipo2.Name = "txtTipo2"
        Me.txtTipo2.NoBorderReadOnly = True
        Me.txtTipo2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipo2.ReadOnly = True
        Me.txtTipo2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipo2.SelTextNoFoco = False
        Me.txtTipo2.Size = New System.Drawing.Size(288, 20)
        Me.txtTipo2.SomenteMaiusculas = True
        Me.txtTipo2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtTipo2.TabIndex = 16
        Me.txtTipo2.TabStop = False
        Me.txtTipo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipo2.TextMask = "----------"
        Me.txtTipo2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtTipo2.ToolTipText = ""
        '
        'txtCor2
        '
        Me.txtCor2.AcceptsReturn = False
        Me.txtCor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCor2.CaracteresAceitos = ""
        Me.txtCor2.CaracteresNaoAceitos = ""
        Me.txtCor2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCor2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCor2.LabelText = "Cor:"
        Me.txtCor2.LeftControl = 75
        Me.txtCor2.Location = New System.Drawing.Point(349, 116)
        Me.txtCor2.Mask = ""
        Me.txtCor2.MaxLength = 0
        Me.txtCor2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCor2.Multiline = False
        Me.txtCor2.Name = "txtCor2"
        Me.txtCor2.NoBorderReadOnly = True
        Me.txtCor2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCor2.ReadOnly = True
        Me.txtCor2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCor2.SelTextNoFoco = False
        Me.txtCor2.Size = New System.Drawing.Size(288, 20)
        Me.txtCor2.SomenteMaiusculas = True
        Me.txtCor2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCor2.TabIndex = 15
        Me.txtCor2.TabStop = False
        Me.txtCor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCor2.TextMask = "----------"
        Me.txtCor2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCor2.ToolTipText = ""
        '
        'txtCombustivel2
        '
        Me.txtCombustivel2.AcceptsReturn = False
        Me.txtCombustivel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCombustivel2.CaracteresAceitos = ""
        Me.txtCombustivel2.CaracteresNaoAceitos = ""
        Me.txtCombustivel2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCombustivel2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCombustivel2.LabelText = "Combustível:"
        Me.txtCombustivel2.LeftControl = 75
        Me.txtCombustivel2.Location = New System.Drawing.Point(349, 94)
        Me.txtCombustivel2.Mask = ""
        Me.txtCombustivel2.MaxLength = 0
        Me.txtCombustivel2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCombustivel2.Multiline = False
        Me.txtCombustivel2.Name = "txtCombustivel2"
        Me.txtCombustivel2.NoBorderReadOnly = True
        Me.txtCombustivel2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCombustivel2.ReadOnly = True
        Me.txtCombustivel2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCombustivel2.SelTextNoFoco = False
        Me.txtCombustivel2.Size = New System.Drawing.Size(288, 20)
        Me.txtCombustivel2.SomenteMaiusculas = True
        Me.txtCombustivel2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCombustivel2.TabIndex = 14
        Me.txtCombustivel2.TabStop = False
        Me.txtCombustivel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCombustivel2.TextMask = "----------"
        Me.txtCombustivel2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCombustivel2.ToolTipText = ""
        '
        'txtAno2
        '
        Me.txtAno2.AcceptsReturn = False
        Me.txtAno2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAno2.CaracteresAceitos = ""
        Me.txtAno2.CaracteresNaoAceitos = ""
        Me.txtAno2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAno2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAno2.LabelText = "Ano Modelo:"
        Me.txtAno2.LeftControl = 85
        Me.txtAno2.Location = New System.Drawing.Point(15, 160)
        Me.txtAno2.Mask = ""
        Me.txtAno2.MaxLength = 0
        Me.txtAno2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAno2.Multiline = False
        Me.txtAno2.Name = "txtAno2"
        Me.txtAno2.NoBorderReadOnly = True
        Me.txtAno2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAno2.ReadOnly = True
        Me.txtAno2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAno2.SelTextNoFoco = False
        Me.txtAno2.Size = New System.Drawing.Size(328, 20)
        Me.txtAno2.SomenteMaiusculas = True
        Me.txtAno2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtAno2.TabIndex = 27
        Me.txtAno2.TabStop = False
        Me.txtAno2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAno2.TextMask = "----------"
        Me.txtAno2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtAno2.ToolTipText = ""
        '
        'txtMarcaModelo2
        '
        Me.txtMarcaModelo2.AcceptsReturn = False
        Me.txtMarcaModelo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModelo2.CaracteresAceitos = ""
        Me.txtMarcaModelo2.CaracteresNaoAceitos = ""
        Me.txtMarcaModelo2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaModelo2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo2.LabelText = "Marca/Modelo:"
        Me.txtMarcaModelo2.LeftControl = 85
        Me.txtMarcaModelo2.Location = New System.Drawing.Point(15, 116)
        Me.txtMarcaModelo2.Mask = ""
        Me.txtMarcaModelo2.MaxLength = 0
        Me.txtMarcaModelo2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaModelo2.Multiline = False
        Me.txtMarcaModelo2.Name = "txtMarcaModelo2"
        Me.txtMarcaModelo2.NoBorderReadOnly = True
        Me.txtMarcaModelo2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaModelo2.ReadOnly = True
        Me.txtMarcaModelo2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaModelo2.SelTextNoFoco = False
        Me.txtMarcaModelo2.Size = New System.Drawing.Size(328, 20)
        Me.txtMarcaModelo2.SomenteMaiusculas = True
        Me.txtMarcaModelo2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMarcaModelo2.TabIndex = 26
        Me.txtMarcaModelo2.TabStop = False
        Me.txtMarcaModelo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo2.TextMask = "----------"
        Me.txtMarcaModelo2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMarcaModelo2.ToolTipText = ""
        '
        'txtEixoAux2
        '
        Me.txtEixoAux2.AcceptsReturn = False
        Me.txtEixoAux2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEixoAux2.CaracteresAceitos = ""
        Me.txtEixoAux2.CaracteresNaoAceitos = ""
        Me.txtEixoAux2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEixoAux2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoAux2.LabelText = "Nº eixo auxiliar:"
        Me.txtEixoAux2.LeftControl = 85
        Me.txtEixoAux2.Location = New System.Drawing.Point(15, 318)
        Me.txtEixoAux2.Mask = ""
        Me.txtEixoAux2.MaxLength = 0
        Me.txtEixoAux2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEixoAux2.Multiline = False
        Me.txtEixoAux2.Name = "txtEixoAux2"
        Me.txtEixoAux2.NoBorderReadOnly = True
        Me.txtEixoAux2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEixoAux2.ReadOnly = True
        Me.txtEixoAux2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEixoAux2.SelTextNoFoco = False
        Me.txtEixoAux2.Size = New System.Drawing.Size(212, 20)
        Me.txtEixoAux2.SomenteMaiusculas = True
        Me.txtEixoAux2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEixoAux2.TabIndex = 28
        Me.txtEixoAux2.TabStop = False
        Me.txtEixoAux2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoAux2.TextMask = "----------"
        Me.txtEixoAux2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEixoAux2.ToolTipText = ""
        '
        'txtEixoTras2
        '
        Me.txtEixoTras2.AcceptsReturn = False
        Me.txtEixoTras2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEixoTras2.CaracteresAceitos = ""
        Me.txtEixoTras2.CaracteresNaoAceitos = ""
        Me.txtEixoTras2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEixoTras2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoTras2.LabelText = "Nº eixo traseiro:"
        Me.txtEixoTras2.LeftControl = 85
        Me.txtEixoTras2.Location = New System.Drawing.Point(15, 292)
        Me.txtEixoTras2.Mask = ""
        Me.txtEixoTras2.MaxLength = 0
        Me.txtEixoTras2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEixoTras2.Multiline = False
        Me.txtEixoTras2.Name = "txtEixoTras2"
        Me.txtEixoTras2.NoBorderReadOnly = True
        Me.txtEixoTras2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEixoTras2.ReadOnly = True
        Me.txtEixoTras2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEixoTras2.SelTextNoFoco = False
        Me.txtEixoTras2.Size = New System.Drawing.Size(212, 20)
        Me.txtEixoTras2.SomenteMaiusculas = True
        Me.txtEixoTras2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEixoTras2.TabIndex = 31
        Me.txtEixoTras2.TabStop = False
        Me.txtEixoTras2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoTras2.TextMask = "----------"
        Me.txtEixoTras2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEixoTras2.ToolTipText = ""
        '
        'txtNumEixos2
        '
        Me.txtNumEixos2.AcceptsReturn = False
        Me.txtNumEixos2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumEixos2.CaracteresAceitos = ""
        Me.txtNumEixos2.CaracteresNaoAceitos = ""
        Me.txtNumEixos2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumEixos2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumEixos2.LabelText = "Nº eixos:"
        Me.txtNumEixos2.LeftControl = 85
        Me.txtNumEixos2.Location = New System.Drawing.Point(15, 270)
        Me.txtNumEixos2.Mask = ""
        Me.txtNumEixos2.MaxLength = 0
        Me.txtNumEixos2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumEixos2.Multiline = False
        Me.txtNumEixos2.Name = "txtNumEixos2"
        Me.txtNumEixos2.NoBorderReadOnly = True
        Me.txtNumEixos2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumEixos2.ReadOnly = True
        Me.txtNumEixos2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumEixos2.SelTextNoFoco = False
        Me.txtNumEixos2.Size = New System.Drawing.Size(212, 20)
        Me.txtNumEixos2.SomenteMaiusculas = True
        Me.txtNumEixos2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtNumEixos2.TabIndex = 29
        Me.txtNumEixos2.TabStop = False
        Me.txtNumEixos2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumEixos2.TextMask = "----------"
        Me.txtNumEixos2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtNumEixos2.ToolTipText = ""
        '
        'txtNumCarroceria2
        '
        Me.txtNumCarroceria2.AcceptsReturn = False
        Me.txtNumCarroceria2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumCarroceria2.CaracteresAceitos = ""
        Me.txtNumCarroceria2.CaracteresNaoAceitos = ""
        Me.txtNumCarroceria2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumCarroceria2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCarroceria2.LabelText = "Nº carroceria:"
        Me.txtNumCarroceria2.LeftControl = 85
        Me.txtNumCarroceria2.Location = New System.Drawing.Point(15, 248)
        Me.txtNumCarroceria2.Mask = ""
        Me.txtNumCarroceria2.MaxLength = 0
        Me.txtNumCarroceria2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumCarroceria2.Multiline = False
        Me.txtNumCarroceria2.Name = "txtNumCarroceria2"
        Me.txtNumCarroceria2.NoBorderReadOnly = True
        Me.txtNumCarroceria2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumCarroceria2.ReadOnly = True
        Me.txtNumCarroceria2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumCarroceria2.SelTextNoFoco = False
        Me.txtNumCarroceria2.Size = New System.Drawing.Size(212, 20)
        Me.txtNumCarroceria2.SomenteMaiusculas = True
        Me.txtNumCarroceria2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtNumCarroceria2.TabIndex = 32
        Me.txtNumCarroceria2.TabStop = False
        Me.txtNumCarroceria2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCarroceria2.TextMask = "----------"
        Me.txtNumCarroceria2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtNumCarroceria2.ToolTipText = ""
        '
        'txtCarroceria2
        '
        Me.txtCarroceria2.AcceptsReturn = False
        Me.txtCarroceria2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCarroceria2.CaracteresAceitos = ""
        Me.txtCarroceria2.CaracteresNaoAceitos = ""
        Me.txtCarroceria2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCarroceria2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCarroceria2.LabelText = "Carroceria:"
        Me.txtCarroceria2.LeftControl = 85
        Me.txtCarroceria2.Location = New System.Drawing.Point(15, 226)
        Me.txtCarroceria2.Mask = ""
        Me.txtCarroceria2.MaxLength = 0
        Me.txtCarroceria2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCarroceria2.Multiline = False
        Me.txtCarroceria2.Name = "txtCarroceria2"
        Me.txtCarroceria2.NoBorderReadOnly = True
        Me.txtCarroceria2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCarroceria2.ReadOnly = True
        Me.txtCarroceria2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCarroceria2.SelTextNoFoco = False
        Me.txtCarroceria2.Size = New System.Drawing.Size(305, 20)
        Me.txtCarroceria2.SomenteMaiusculas = True
        Me.txtCarroceria2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCarroceria2.TabIndex = 33
        Me.txtCarroceria2.TabStop = False
        Me.txtCarroceria2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCarroceria2.TextMask = "----------"
        Me.txtCarroceria2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCarroceria2.ToolTipText = ""
        '
        'txtCxCambio2
        '
        Me.txtCxCambio2.AcceptsReturn = False
        Me.txtCxCambio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCxCambio2.CaracteresAceitos = ""
        Me.txtCxCambio2.CaracteresNaoAceitos = ""
        Me.txtCxCambio2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCxCambio2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCxCambio2.LabelText = "Cx. câmbio:"
        Me.txtCxCambio2.LeftControl = 85
        Me.txtCxCambio2.Location = New System.Drawing.Point(15, 204)
        Me.txtCxCambio2.Mask = ""
        Me.txtCxCambio2.MaxLength = 0
        Me.txtCxCambio2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCxCambio2.Multiline = False
        Me.txtCxCambio2.Name = "txtCxCambio2"
        Me.txtCxCambio2.NoBorderReadOnly = True
        Me.txtCxCambio2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCxCambio2.ReadOnly = True
        Me.txtCxCambio2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCxCambio2.SelTextNoFoco = False
        Me.txtCxCambio2.Size = New System.Drawing.Size(212, 20)
        Me.txtCxCambio2.SomenteMaiusculas = True
        Me.txtCxCambio2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCxCambio2.TabIndex = 30
        Me.txtCxCambio2.TabStop = False
        Me.txtCxCambio2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCxCambio2.TextMask = "----------"
        Me.txtCxCambio2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCxCambio2.ToolTipText = ""
        '
        'txtMotor2
        '
        Me.txtMotor2.AcceptsReturn = False
        Me.txtMotor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMotor2.CaracteresAceitos = ""
        Me.txtMotor2.CaracteresNaoAceitos = ""
        Me.txtMotor2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMotor2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMotor2.LabelText = "Motor:"
        Me.txtMotor2.LeftControl = 85
        Me.txtMotor2.Location = New System.Drawing.Point(15, 182)
        Me.txtMotor2.Mask = ""
        Me.txtMotor2.MaxLength = 0
        Me.txtMotor2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMotor2.Multiline = False
        Me.txtMotor2.Name = "txtMotor2"
        Me.txtMotor2.NoBorderReadOnly = True
        Me.txtMotor2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMotor2.ReadOnly = True
        Me.txtMotor2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMotor2.SelTextNoFoco = False
        Me.txtMotor2.Size = New System.Drawing.Size(212, 20)
        Me.txtMotor2.SomenteMaiusculas = True
        Me.txtMotor2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMotor2.TabIndex = 34
        Me.txtMotor2.TabStop = False
        Me.txtMotor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMotor2.TextMask = "----------"
        Me.txtMotor2.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMotor2.ToolTipText = ""
        '
        'tabBaseUf
        '
        Me.tabBaseUf.BackColor = System.Drawing.SystemColors.Control
        Me.tabBaseUf.Controls.Add(Me.txtInfoHorario)
        Me.tabBaseUf.Controls.Add(Me.txtSituacao)
        Me.tabBaseUf.Controls.Add(Me.txtLotacao)
        Me.tabBaseUf.Controls.Add(Me.txtCapCarga)
        Me.tabBaseUf.Controls.Add(Me.txtCilindradas)
        Me.tabBaseUf.Controls.Add(Me.txtPotencia)
        Me.tabBaseUf.Controls.Add(Me.txtInfoRestricao)
        Me.tabBaseUf.Controls.Add(Me.txtEspecie)
        Me.tabBaseUf.Controls.Add(Me.txtMontagem)
        Me.tabBaseUf.Controls.Add(Me.txtMunicipio)
        Me.tabBaseUf.Controls.Add(Me.txtChassi)
        Me.tabBaseUf.Controls.Add(Me.txtUF)
        Me.tabBaseUf.Controls.Add(Me.txtRemarcado)
        Me.tabBaseUf.Controls.Add(Me.txtProcedencia)
        Me.tabBaseUf.Controls.Add(Me.txtRenavam)
        Me.tabBaseUf.Controls.Add(Me.txtPlaca)
        Me.tabBaseUf.Controls.Add(Me.txtPbt)
        Me.tabBaseUf.Controls.Add(Me.txtCmt)
        Me.tabBaseUf.Controls.Add(Me.txtCategoria)
        Me.tabBaseUf.Controls.Add(Me.txtTipo)
        Me.tabBaseUf.Controls.Add(Me.txtCor)
        Me.tabBaseUf.Controls.Add(Me.txtCombustivel)
        Me.tabBaseUf.Controls.Add(Me.txtAno)
        Me.tabBaseUf.Controls.Add(Me.txtMarcaModelo)
        Me.tabBaseUf.Controls.Add(Me.txtEixoAux)
        Me.tabBaseUf.Controls.Add(Me.txtEixoTras)
        Me.tabBaseUf.Controls.Add(Me.txtNumEixos)
        Me.tabBaseUf.Controls.Add(Me.txtNumCarroceria)
        Me.tabBaseUf.Controls.Add(Me.txtCarroceria)
        Me.tabBaseUf.Controls.Add(Me.txtCxCambio)
        Me.tabBaseUf.Controls.Add(Me.txtMotor)
        Me.tabBaseUf.Location = New System.Drawing.Point(4, 22)
        Me.tabBaseUf.Name = "tabBaseUf"
        Me.tabBaseUf.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBaseUf.Size = New System.Drawing.Size(655, 417)
        Me.tabBaseUf.TabIndex = 0
        Me.tabBaseUf.Text = "Informações do Veículo"
        '
        'txtInfoHorario
        '
        Me.txtInfoHorario.AutoSize = True
        Me.txtInfoHorario.ForeColor = System.Drawing.SystemColors.Highlight
        Me.txtInfoHorario.Location = New System.Drawing.Point(205, 395)
        Me.txtInfoHorario.Name = "txtInfoHorario"
        Me.txtInfoHorario.Size = New System.Drawing.Size(0, 13)
        Me.txtInfoHorario.TabIndex = 11
        '
        'txtSituacao
        '
        Me.txtSituacao.AcceptsReturn = False
        Me.txtSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.CaracteresAceitos = ""
        Me.txtSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 85
        Me.txtSituacao.Location = New System.Drawing.Point(15, 28)
        Me.txtSituacao.Mask = ""
        Me.txtSituacao.MaxLength = 0
        Me.txtSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacao.Multiline = False
        Me.txtSituacao.Name = "txtSituacao"
        Me.txtSituacao.NoBorderReadOnly = True
        Me.txtSituacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacao.ReadOnly = True
        Me.txtSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacao.SelTextNoFoco = False
        Me.txtSituacao.Size = New System.Drawing.Size(305, 20)
        Me.txtSituacao.SomenteMaiusculas = True
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtSituacao.TabIndex = 7
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = "----------"
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtSituacao.ToolTipText = ""
        '
        'txtLotacao
        '
        Me.txtLotacao.AcceptsReturn = False
        Me.txtLotacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLotacao.CaracteresAceitos = ""
        Me.txtLotacao.CaracteresNaoAceitos = ""
        Me.txtLotacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtLotacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLotacao.LabelText = "Lotação:"
        Me.txtLotacao.LeftControl = 75
        Me.txtLotacao.Location = New System.Drawing.Point(349, 292)
        Me.txtLotacao.Mask = ""
        Me.txtLotacao.MaxLength = 0
        Me.txtLotacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLotacao.Multiline = False
        Me.txtLotacao.Name = "txtLotacao"
        Me.txtLotacao.NoBorderReadOnly = True
        Me.txtLotacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLotacao.ReadOnly = True
        Me.txtLotacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLotacao.SelTextNoFoco = False
        Me.txtLotacao.Size = New System.Drawing.Size(288, 20)
        Me.txtLotacao.SomenteMaiusculas = True
        Me.txtLotacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtLotacao.TabIndex = 10
        Me.txtLotacao.TabStop = False
        Me.txtLotacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLotacao.TextMask = "----------"
        Me.txtLotacao.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtLotacao.ToolTipText = ""
        '
        'txtCapCarga
        '
        Me.txtCapCarga.AcceptsReturn = False
        Me.txtCapCarga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCapCarga.CaracteresAceitos = ""
        Me.txtCapCarga.CaracteresNaoAceitos = ""
        Me.txtCapCarga.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCapCarga.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCapCarga.LabelText = "Cap. Carga:"
        Me.txtCapCarga.LeftControl = 75
        Me.txtCapCarga.Location = New System.Drawing.Point(349, 270)
        Me.txtCapCarga.Mask = ""
        Me.txtCapCarga.MaxLength = 0
        Me.txtCapCarga.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCapCarga.Multiline = False
        Me.txtCapCarga.Name = "txtCapCarga"
        Me.txtCapCarga.NoBorderReadOnly = True
        Me.txtCapCarga.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCapCarga.ReadOnly = True
        Me.txtCapCarga.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCapCarga.SelTextNoFoco = False
        Me.txtCapCarga.Size = New System.Drawing.Size(288, 20)
        Me.txtCapCarga.SomenteMaiusculas = True
        Me.txtCapCarga.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCapCarga.TabIndex = 10
        Me.txtCapCarga.TabStop = False
        Me.txtCapCarga.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCapCarga.TextMask = "----------"
        Me.txtCapCarga.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCapCarga.ToolTipText = ""
        '
        'txtCilindradas
        '
        Me.txtCilindradas.AcceptsReturn = False
        Me.txtCilindradas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCilindradas.CaracteresAceitos = ""
        Me.txtCilindradas.CaracteresNaoAceitos = ""
        Me.txtCilindradas.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCilindradas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCilindradas.LabelText = "Cilindradas:"
        Me.txtCilindradas.LeftControl = 75
        Me.txtCilindradas.Location = New System.Drawing.Point(349, 248)
        Me.txtCilindradas.Mask = ""
        Me.txtCilindradas.MaxLength = 0
        Me.txtCilindradas.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCilindradas.Multiline = False
        Me.txtCilindradas.Name = "txtCilindradas"
        Me.txtCilindradas.NoBorderReadOnly = True
        Me.txtCilindradas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCilindradas.ReadOnly = True
        Me.txtCilindradas.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCilindradas.SelTextNoFoco = False
        Me.txtCilindradas.Size = New System.Drawing.Size(288, 20)
        Me.txtCilindradas.SomenteMaiusculas = True
        Me.txtCilindradas.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCilindradas.TabIndex = 10
        Me.txtCilindradas.TabStop = False
        Me.txtCilindradas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCilindradas.TextMask = "----------"
        Me.txtCilindradas.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCilindradas.ToolTipText = ""
        '
        'txtPotencia
        '
        Me.txtPotencia.AcceptsReturn = False
        Me.txtPotencia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPotencia.CaracteresAceitos = ""
        Me.txtPotencia.CaracteresNaoAceitos = ""
        Me.txtPotencia.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPotencia.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPotencia.LabelText = "Potência:"
        Me.txtPotencia.LeftControl = 75
        Me.txtPotencia.Location = New System.Drawing.Point(349, 226)
        Me.txtPotencia.Mask = ""
        Me.txtPotencia.MaxLength = 0
        Me.txtPotencia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPotencia.Multiline = False
        Me.txtPotencia.Name = "txtPotencia"
        Me.txtPotencia.NoBorderReadOnly = True
        Me.txtPotencia.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPotencia.ReadOnly = True
        Me.txtPotencia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPotencia.SelTextNoFoco = False
        Me.txtPotencia.Size = New System.Drawing.Size(288, 20)
        Me.txtPotencia.SomenteMaiusculas = True
        Me.txtPotencia.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPotencia.TabIndex = 9
        Me.txtPotencia.TabStop = False
        Me.txtPotencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPotencia.TextMask = "----------"
        Me.txtPotencia.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPotencia.ToolTipText = ""
        '
        'txtInfoRestricao
        '
        Me.txtInfoRestricao.AcceptsReturn = False
        Me.txtInfoRestricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInfoRestricao.CaracteresAceitos = ""
        Me.txtInfoRestricao.CaracteresNaoAceitos = ""
        Me.txtInfoRestricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInfoRestricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfoRestricao.LabelText = "Restrição:"
        Me.txtInfoRestricao.LeftControl = 85
        Me.txtInfoRestricao.Location = New System.Drawing.Point(15, 340)
        Me.txtInfoRestricao.Mask = ""
        Me.txtInfoRestricao.MaxLength = 0
        Me.txtInfoRestricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInfoRestricao.Multiline = True
        Me.txtInfoRestricao.Name = "txtInfoRestricao"
        Me.txtInfoRestricao.NoBorderReadOnly = True
        Me.txtInfoRestricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInfoRestricao.ReadOnly = True
        Me.txtInfoRestricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInfoRestricao.SelTextNoFoco = False
        Me.txtInfoRestricao.Size = New System.Drawing.Size(639, 46)
        Me.txtInfoRestricao.SomenteMaiusculas = True
        Me.txtInfoRestricao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtInfoRestricao.TabIndex = 8
        Me.txtInfoRestricao.TabStop = False
        Me.txtInfoRestricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInfoRestricao.TextMask = "----------"
        Me.txtInfoRestricao.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtInfoRestricao.ToolTipText = ""
        '
        'txtEspecie
        '
        Me.txtEspecie.AcceptsReturn = False
        Me.txtEspecie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEspecie.CaracteresAceitos = ""
        Me.txtEspecie.CaracteresNaoAceitos = ""
        Me.txtEspecie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEspecie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie.LabelText = "Espécie:"
        Me.txtEspecie.LeftControl = 85
        Me.txtEspecie.Location = New System.Drawing.Point(15, 138)
        Me.txtEspecie.Mask = ""
        Me.txtEspecie.MaxLength = 0
        Me.txtEspecie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEspecie.Multiline = False
        Me.txtEspecie.Name = "txtEspecie"
        Me.txtEspecie.NoBorderReadOnly = True
        Me.txtEspecie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEspecie.ReadOnly = True
        Me.txtEspecie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEspecie.SelTextNoFoco = False
        Me.txtEspecie.Size = New System.Drawing.Size(305, 20)
        Me.txtEspecie.SomenteMaiusculas = True
        Me.txtEspecie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEspecie.TabIndex = 3
        Me.txtEspecie.TabStop = False
        Me.txtEspecie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEspecie.TextMask = "----------"
        Me.txtEspecie.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEspecie.ToolTipText = ""
        '
        'txtMontagem
        '
        Me.txtMontagem.AcceptsReturn = False
        Me.txtMontagem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMontagem.CaracteresAceitos = ""
        Me.txtMontagem.CaracteresNaoAceitos = ""
        Me.txtMontagem.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMontagem.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMontagem.LabelText = "Montagem:"
        Me.txtMontagem.LeftControl = 85
        Me.txtMontagem.Location = New System.Drawing.Point(15, 94)
        Me.txtMontagem.Mask = ""
        Me.txtMontagem.MaxLength = 0
        Me.txtMontagem.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMontagem.Multiline = False
        Me.txtMontagem.Name = "txtMontagem"
        Me.txtMontagem.NoBorderReadOnly = True
        Me.txtMontagem.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMontagem.ReadOnly = True
        Me.txtMontagem.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMontagem.SelTextNoFoco = False
        Me.txtMontagem.Size = New System.Drawing.Size(305, 20)
        Me.txtMontagem.SomenteMaiusculas = True
        Me.txtMontagem.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMontagem.TabIndex = 3
        Me.txtMontagem.TabStop = False
        Me.txtMontagem.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMontagem.TextMask = "----------"
        Me.txtMontagem.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMontagem.ToolTipText = ""
        '
        'txtMunicipio
        '
        Me.txtMunicipio.AcceptsReturn = False
        Me.txtMunicipio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMunicipio.CaracteresAceitos = ""
        Me.txtMunicipio.CaracteresNaoAceitos = ""
        Me.txtMunicipio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio.LabelText = "Município:"
        Me.txtMunicipio.LeftControl = 85
        Me.txtMunicipio.Location = New System.Drawing.Point(15, 72)
        Me.txtMunicipio.Mask = ""
        Me.txtMunicipio.MaxLength = 0
        Me.txtMunicipio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMunicipio.Multiline = False
        Me.txtMunicipio.Name = "txtMunicipio"
        Me.txtMunicipio.NoBorderReadOnly = True
        Me.txtMunicipio.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMunicipio.ReadOnly = True
        Me.txtMunicipio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMunicipio.SelTextNoFoco = False
        Me.txtMunicipio.Size = New System.Drawing.Size(305, 20)
        Me.txtMunicipio.SomenteMaiusculas = True
        Me.txtMunicipio.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMunicipio.TabIndex = 3
        Me.txtMunicipio.TabStop = False
        Me.txtMunicipio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMunicipio.TextMask = "----------"
        Me.txtMunicipio.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMunicipio.ToolTipText = ""
        '
        'txtChassi
        '
        Me.txtChassi.AcceptsReturn = False
        Me.txtChassi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChassi.CaracteresAceitos = ""
        Me.txtChassi.CaracteresNaoAceitos = ""
        Me.txtChassi.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi.LabelText = "Chassi:"
        Me.txtChassi.LeftControl = 85
        Me.txtChassi.Location = New System.Drawing.Point(15, 50)
        Me.txtChassi.Mask = ""
        Me.txtChassi.MaxLength = 0
        Me.txtChassi.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChassi.Multiline = False
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.NoBorderReadOnly = True
        Me.txtChassi.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChassi.ReadOnly = True
        Me.txtChassi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChassi.SelTextNoFoco = False
        Me.txtChassi.Size = New System.Drawing.Size(305, 20)
        Me.txtChassi.SomenteMaiusculas = True
        Me.txtChassi.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtChassi.TabIndex = 3
        Me.txtChassi.TabStop = False
        Me.txtChassi.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi.TextMask = "----------"
        Me.txtChassi.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtChassi.ToolTipText = ""
        '
        'txtUF
        '
        Me.txtUF.AcceptsReturn = False
        Me.txtUF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtUF.CaracteresAceitos = ""
        Me.txtUF.CaracteresNaoAceitos = ""
        Me.txtUF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.LabelText = "UF:"
        Me.txtUF.LeftControl = 75
        Me.txtUF.Location = New System.Drawing.Point(349, 72)
        Me.txtUF.Mask = ""
        Me.txtUF.MaxLength = 0
        Me.txtUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtUF.Multiline = False
        Me.txtUF.Name = "txtUF"
        Me.txtUF.NoBorderReadOnly = True
        Me.txtUF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtUF.ReadOnly = True
        Me.txtUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtUF.SelTextNoFoco = False
        Me.txtUF.Size = New System.Drawing.Size(212, 20)
        Me.txtUF.SomenteMaiusculas = True
        Me.txtUF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtUF.TabIndex = 3
        Me.txtUF.TabStop = False
        Me.txtUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtUF.TextMask = "----------"
        Me.txtUF.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtUF.ToolTipText = ""
        '
        'txtRemarcado
        '
        Me.txtRemarcado.AcceptsReturn = False
        Me.txtRemarcado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRemarcado.CaracteresAceitos = ""
        Me.txtRemarcado.CaracteresNaoAceitos = ""
        Me.txtRemarcado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRemarcado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemarcado.LabelText = "Remarcado:"
        Me.txtRemarcado.LeftControl = 75
        Me.txtRemarcado.Location = New System.Drawing.Point(349, 50)
        Me.txtRemarcado.Mask = ""
        Me.txtRemarcado.MaxLength = 0
        Me.txtRemarcado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRemarcado.Multiline = False
        Me.txtRemarcado.Name = "txtRemarcado"
        Me.txtRemarcado.NoBorderReadOnly = True
        Me.txtRemarcado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRemarcado.ReadOnly = True
        Me.txtRemarcado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRemarcado.SelTextNoFoco = False
        Me.txtRemarcado.Size = New System.Drawing.Size(212, 20)
        Me.txtRemarcado.SomenteMaiusculas = True
        Me.txtRemarcado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtRemarcado.TabIndex = 3
        Me.txtRemarcado.TabStop = False
        Me.txtRemarcado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemarcado.TextMask = "----------"
        Me.txtRemarcado.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtRemarcado.ToolTipText = ""
        '
        'txtProcedencia
        '
        Me.txtProcedencia.AcceptsReturn = False
        Me.txtProcedencia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtProcedencia.CaracteresAceitos = ""
        Me.txtProcedencia.CaracteresNaoAceitos = ""
        Me.txtProcedencia.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtProcedencia.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProcedencia.LabelText = "Procedência:"
        Me.txtProcedencia.LeftControl = 75
        Me.txtProcedencia.Location = New System.Drawing.Point(349, 28)
        Me.txtProcedencia.Mask = ""
        Me.txtProcedencia.MaxLength = 0
        Me.txtProcedencia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtProcedencia.Multiline = False
        Me.txtProcedencia.Name = "txtProcedencia"
        Me.txtProcedencia.NoBorderReadOnly = True
        Me.txtProcedencia.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProcedencia.ReadOnly = True
        Me.txtProcedencia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProcedencia.SelTextNoFoco = False
        Me.txtProcedencia.Size = New System.Drawing.Size(212, 20)
        Me.txtProcedencia.SomenteMaiusculas = True
        Me.txtProcedencia.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtProcedencia.TabIndex = 3
        Me.txtProcedencia.TabStop = False
        Me.txtProcedencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtProcedencia.TextMask = "----------"
        Me.txtProcedencia.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtProcedencia.ToolTipText = ""
        '
        'txtRenavam
        '
        Me.txtRenavam.AcceptsReturn = False
        Me.txtRenavam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRenavam.CaracteresAceitos = ""
        Me.txtRenavam.CaracteresNaoAceitos = ""
        Me.txtRenavam.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRenavam.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRenavam.LabelText = "RENAVAM:"
        Me.txtRenavam.LeftControl = 75
        Me.txtRenavam.Location = New System.Drawing.Point(349, 6)
        Me.txtRenavam.Mask = ""
        Me.txtRenavam.MaxLength = 0
        Me.txtRenavam.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRenavam.Multiline = False
        Me.txtRenavam.Name = "txtRenavam"
        Me.txtRenavam.NoBorderReadOnly = True
        Me.txtRenavam.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRenavam.ReadOnly = True
        Me.txtRenavam.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRenavam.SelTextNoFoco = False
        Me.txtRenavam.Size = New System.Drawing.Size(212, 20)
        Me.txtRenavam.SomenteMaiusculas = True
        Me.txtRenavam.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtRenavam.TabIndex = 3
        Me.txtRenavam.TabStop = False
        Me.txtRenavam.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRenavam.TextMask = "----------"
        Me.txtRenavam.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtRenavam.ToolTipText = ""
        '
        'txtPlaca
        '
        Me.txtPlaca.AcceptsReturn = False
        Me.txtPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca.CaracteresAceitos = ""
        Me.txtPlaca.CaracteresNaoAceitos = ""
        Me.txtPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = 85
        Me.txtPlaca.Location = New System.Drawing.Point(15, 6)
        Me.txtPlaca.Mask = ""
        Me.txtPlaca.MaxLength = 0
        Me.txtPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca.Multiline = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.NoBorderReadOnly = True
        Me.txtPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPlaca.ReadOnly = True
        Me.txtPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca.SelTextNoFoco = False
        Me.txtPlaca.Size = New System.Drawing.Size(212, 20)
        Me.txtPlaca.SomenteMaiusculas = True
        Me.txtPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPlaca.TabIndex = 3
        Me.txtPlaca.TabStop = False
        Me.txtPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.TextMask = "----------"
        Me.txtPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPlaca.ToolTipText = ""
        '
        'txtPbt
        '
        Me.txtPbt.AcceptsReturn = False
        Me.txtPbt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPbt.CaracteresAceitos = ""
        Me.txtPbt.CaracteresNaoAceitos = ""
        Me.txtPbt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPbt.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPbt.LabelText = "PBT:"
        Me.txtPbt.LeftControl = 75
        Me.txtPbt.Location = New System.Drawing.Point(349, 204)
        Me.txtPbt.Mask = ""
        Me.txtPbt.MaxLength = 0
        Me.txtPbt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPbt.Multiline = False
        Me.txtPbt.Name = "txtPbt"
        Me.txtPbt.NoBorderReadOnly = True
        Me.txtPbt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPbt.ReadOnly = True
        Me.txtPbt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPbt.SelTextNoFoco = False
        Me.txtPbt.Size = New System.Drawing.Size(288, 20)
        Me.txtPbt.SomenteMaiusculas = True
        Me.txtPbt.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPbt.TabIndex = 2
        Me.txtPbt.TabStop = False
        Me.txtPbt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPbt.TextMask = "----------"
        Me.txtPbt.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPbt.ToolTipText = ""
        '
        'txtCmt
        '
        Me.txtCmt.AcceptsReturn = False
        Me.txtCmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCmt.CaracteresAceitos = ""
        Me.txtCmt.CaracteresNaoAceitos = ""
        Me.txtCmt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCmt.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCmt.LabelText = "CMT:"
        Me.txtCmt.LeftControl = 75
        Me.txtCmt.Location = New System.Drawing.Point(349, 182)
        Me.txtCmt.Mask = ""
        Me.txtCmt.MaxLength = 0
        Me.txtCmt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCmt.Multiline = False
        Me.txtCmt.Name = "txtCmt"
        Me.txtCmt.NoBorderReadOnly = True
        Me.txtCmt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCmt.ReadOnly = True
        Me.txtCmt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCmt.SelTextNoFoco = False
        Me.txtCmt.Size = New System.Drawing.Size(288, 20)
        Me.txtCmt.SomenteMaiusculas = True
        Me.txtCmt.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCmt.TabIndex = 2
        Me.txtCmt.TabStop = False
        Me.txtCmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCmt.TextMask = "----------"
        Me.txtCmt.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCmt.ToolTipText = ""
        '
        'txtCategoria
        '
        Me.txtCategoria.AcceptsReturn = False
        Me.txtCategoria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCategoria.CaracteresAceitos = ""
        Me.txtCategoria.CaracteresNaoAceitos = ""
        Me.txtCategoria.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCategoria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCategoria.LabelText = "Categoria:"
        Me.txtCategoria.LeftControl = 75
        Me.txtCategoria.Location = New System.Drawing.Point(349, 160)
        Me.txtCategoria.Mask = ""
        Me.txtCategoria.MaxLength = 0
        Me.txtCategoria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCategoria.Multiline = False
        Me.txtCategoria.Name = "txtCategoria"
        Me.txtCategoria.NoBorderReadOnly = True
        Me.txtCategoria.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCategoria.ReadOnly = True
        Me.txtCategoria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCategoria.SelTextNoFoco = False
        Me.txtCategoria.Size = New System.Drawing.Size(288, 20)
        Me.txtCategoria.SomenteMaiusculas = True
        Me.txtCategoria.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCategoria.TabIndex = 2
        Me.txtCategoria.TabStop = False
        Me.txtCategoria.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCategoria.TextMask = "----------"
        Me.txtCategoria.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCategoria.ToolTipText = ""
        '
        'txtTipo
        '
        Me.txtTipo.AcceptsReturn = False
        Me.txtTipo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipo.CaracteresAceitos = ""
        Me.txtTipo.CaracteresNaoAceitos = ""
        Me.txtTipo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipo.LabelText = "Tipo:"
        Me.txtTipo.LeftControl = 75
        Me.txtTipo.Location = New System.Drawing.Point(349, 138)
        Me.txtTipo.Mask = ""
        Me.txtTipo.MaxLength = 0
        Me.txtTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipo.Multiline = False
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.NoBorderReadOnly = True
        Me.txtTipo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipo.ReadOnly = True
        Me.txtTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipo.SelTextNoFoco = False
        Me.txtTipo.Size = New System.Drawing.Size(288, 20)
        Me.txtTipo.SomenteMaiusculas = True
        Me.txtTipo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtTipo.TabIndex = 2
        Me.txtTipo.TabStop = False
        Me.txtTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipo.TextMask = "----------"
        Me.txtTipo.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtTipo.ToolTipText = ""
        '
        'txtCor
        '
        Me.txtCor.AcceptsReturn = False
        Me.txtCor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCor.CaracteresAceitos = ""
        Me.txtCor.CaracteresNaoAceitos = ""
        Me.txtCor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCor.LabelText = "Cor:"
        Me.txtCor.LeftControl = 75
        Me.txtCor.Location = New System.Drawing.Point(349, 116)
        Me.txtCor.Mask = ""
        Me.txtCor.MaxLength = 0
        Me.txtCor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCor.Multiline = False
        Me.txtCor.Name = "txtCor"
        Me.txtCor.NoBorderReadOnly = True
        Me.txtCor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCor.ReadOnly = True
        Me.txtCor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCor.SelTextNoFoco = False
        Me.txtCor.Size = New System.Drawing.Size(288, 20)
        Me.txtCor.SomenteMaiusculas = True
        Me.txtCor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCor.TabIndex = 2
        Me.txtCor.TabStop = False
        Me.txtCor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCor.TextMask = "----------"
        Me.txtCor.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCor.ToolTipText = ""
        '
        'txtCombustivel
        '
        Me.txtCombustivel.AcceptsReturn = False
        Me.txtCombustivel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCombustivel.CaracteresAceitos = ""
        Me.txtCombustivel.CaracteresNaoAceitos = ""
        Me.txtCombustivel.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCombustivel.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCombustivel.LabelText = "Combustível:"
        Me.txtCombustivel.LeftControl = 75
        Me.txtCombustivel.Location = New System.Drawing.Point(349, 94)
        Me.txtCombustivel.Mask = ""
        Me.txtCombustivel.MaxLength = 0
        Me.txtCombustivel.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCombustivel.Multiline = False
        Me.txtCombustivel.Name = "txtCombustivel"
        Me.txtCombustivel.NoBorderReadOnly = True
        Me.txtCombustivel.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCombustivel.ReadOnly = True
        Me.txtCombustivel.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCombustivel.SelTextNoFoco = False
        Me.txtCombustivel.Size = New System.Drawing.Size(288, 20)
        Me.txtCombustivel.SomenteMaiusculas = True
        Me.txtCombustivel.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCombustivel.TabIndex = 2
        Me.txtCombustivel.TabStop = False
        Me.txtCombustivel.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCombustivel.TextMask = "----------"
        Me.txtCombustivel.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCombustivel.ToolTipText = ""
        '
        'txtAno
        '
        Me.txtAno.AcceptsReturn = False
        Me.txtAno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAno.CaracteresAceitos = ""
        Me.txtAno.CaracteresNaoAceitos = ""
        Me.txtAno.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAno.LabelText = "Ano Modelo:"
        Me.txtAno.LeftControl = 85
        Me.txtAno.Location = New System.Drawing.Point(15, 160)
        Me.txtAno.Mask = ""
        Me.txtAno.MaxLength = 0
        Me.txtAno.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAno.Multiline = False
        Me.txtAno.Name = "txtAno"
        Me.txtAno.NoBorderReadOnly = True
        Me.txtAno.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAno.ReadOnly = True
        Me.txtAno.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAno.SelTextNoFoco = False
        Me.txtAno.Size = New System.Drawing.Size(328, 20)
        Me.txtAno.SomenteMaiusculas = True
        Me.txtAno.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtAno.TabIndex = 5
        Me.txtAno.TabStop = False
        Me.txtAno.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAno.TextMask = "----------"
        Me.txtAno.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtAno.ToolTipText = ""
        '
        'txtMarcaModelo
        '
        Me.txtMarcaModelo.AcceptsReturn = False
        Me.txtMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarcaModelo.CaracteresAceitos = ""
        Me.txtMarcaModelo.CaracteresNaoAceitos = ""
        Me.txtMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.LabelText = "Marca/Modelo:"
        Me.txtMarcaModelo.LeftControl = 85
        Me.txtMarcaModelo.Location = New System.Drawing.Point(15, 116)
        Me.txtMarcaModelo.Mask = ""
        Me.txtMarcaModelo.MaxLength = 0
        Me.txtMarcaModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarcaModelo.Multiline = False
        Me.txtMarcaModelo.Name = "txtMarcaModelo"
        Me.txtMarcaModelo.NoBorderReadOnly = True
        Me.txtMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarcaModelo.ReadOnly = True
        Me.txtMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarcaModelo.SelTextNoFoco = False
        Me.txtMarcaModelo.Size = New System.Drawing.Size(328, 20)
        Me.txtMarcaModelo.SomenteMaiusculas = True
        Me.txtMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMarcaModelo.TabIndex = 4
        Me.txtMarcaModelo.TabStop = False
        Me.txtMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarcaModelo.TextMask = "----------"
        Me.txtMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMarcaModelo.ToolTipText = ""
        '
        'txtEixoAux
        '
        Me.txtEixoAux.AcceptsReturn = False
        Me.txtEixoAux.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEixoAux.CaracteresAceitos = ""
        Me.txtEixoAux.CaracteresNaoAceitos = ""
        Me.txtEixoAux.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEixoAux.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoAux.LabelText = "Nº eixo auxiliar:"
        Me.txtEixoAux.LeftControl = 85
        Me.txtEixoAux.Location = New System.Drawing.Point(15, 318)
        Me.txtEixoAux.Mask = ""
        Me.txtEixoAux.MaxLength = 0
        Me.txtEixoAux.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEixoAux.Multiline = False
        Me.txtEixoAux.Name = "txtEixoAux"
        Me.txtEixoAux.NoBorderReadOnly = True
        Me.txtEixoAux.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEixoAux.ReadOnly = True
        Me.txtEixoAux.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEixoAux.SelTextNoFoco = False
        Me.txtEixoAux.Size = New System.Drawing.Size(212, 20)
        Me.txtEixoAux.SomenteMaiusculas = True
        Me.txtEixoAux.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEixoAux.TabIndex = 6
        Me.txtEixoAux.TabStop = False
        Me.txtEixoAux.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoAux.TextMask = "----------"
        Me.txtEixoAux.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEixoAux.ToolTipText = ""
        '
        'txtEixoTras
        '
        Me.txtEixoTras.AcceptsReturn = False
        Me.txtEixoTras.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEixoTras.CaracteresAceitos = ""
        Me.txtEixoTras.CaracteresNaoAceitos = ""
        Me.txtEixoTras.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEixoTras.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoTras.LabelText = "Nº eixo traseiro:"
        Me.txtEixoTras.LeftControl = 85
        Me.txtEixoTras.Location = New System.Drawing.Point(15, 292)
        Me.txtEixoTras.Mask = ""
        Me.txtEixoTras.MaxLength = 0
        Me.txtEixoTras.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEixoTras.Multiline = False
        Me.txtEixoTras.Name = "txtEixoTras"
        Me.txtEixoTras.NoBorderReadOnly = True
        Me.txtEixoTras.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEixoTras.ReadOnly = True
        Me.txtEixoTras.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEixoTras.SelTextNoFoco = False
        Me.txtEixoTras.Size = New System.Drawing.Size(212, 20)
        Me.txtEixoTras.SomenteMaiusculas = True
        Me.txtEixoTras.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtEixoTras.TabIndex = 6
        Me.txtEixoTras.TabStop = False
        Me.txtEixoTras.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEixoTras.TextMask = "----------"
        Me.txtEixoTras.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtEixoTras.ToolTipText = ""
        '
        'txtNumEixos
        '
        Me.txtNumEixos.AcceptsReturn = False
        Me.txtNumEixos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumEixos.CaracteresAceitos = ""
        Me.txtNumEixos.CaracteresNaoAceitos = ""
        Me.txtNumEixos.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumEixos.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumEixos.LabelText = "Nº eixos:"
        Me.txtNumEixos.LeftControl = 85
        Me.txtNumEixos.Location = New System.Drawing.Point(15, 270)
        Me.txtNumEixos.Mask = ""
        Me.txtNumEixos.MaxLength = 0
        Me.txtNumEixos.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumEixos.Multiline = False
        Me.txtNumEixos.Name = "txtNumEixos"
        Me.txtNumEixos.NoBorderReadOnly = True
        Me.txtNumEixos.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumEixos.ReadOnly = True
        Me.txtNumEixos.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumEixos.SelTextNoFoco = False
        Me.txtNumEixos.Size = New System.Drawing.Size(212, 20)
        Me.txtNumEixos.SomenteMaiusculas = True
        Me.txtNumEixos.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtNumEixos.TabIndex = 6
        Me.txtNumEixos.TabStop = False
        Me.txtNumEixos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumEixos.TextMask = "----------"
        Me.txtNumEixos.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtNumEixos.ToolTipText = ""
        '
        'txtNumCarroceria
        '
        Me.txtNumCarroceria.AcceptsReturn = False
        Me.txtNumCarroceria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNumCarroceria.CaracteresAceitos = ""
        Me.txtNumCarroceria.CaracteresNaoAceitos = ""
        Me.txtNumCarroceria.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNumCarroceria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCarroceria.LabelText = "Nº carroceria:"
        Me.txtNumCarroceria.LeftControl = 85
        Me.txtNumCarroceria.Location = New System.Drawing.Point(15, 248)
        Me.txtNumCarroceria.Mask = ""
        Me.txtNumCarroceria.MaxLength = 0
        Me.txtNumCarroceria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumCarroceria.Multiline = False
        Me.txtNumCarroceria.Name = "txtNumCarroceria"
        Me.txtNumCarroceria.NoBorderReadOnly = True
        Me.txtNumCarroceria.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumCarroceria.ReadOnly = True
        Me.txtNumCarroceria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumCarroceria.SelTextNoFoco = False
        Me.txtNumCarroceria.Size = New System.Drawing.Size(212, 20)
        Me.txtNumCarroceria.SomenteMaiusculas = True
        Me.txtNumCarroceria.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtNumCarroceria.TabIndex = 6
        Me.txtNumCarroceria.TabStop = False
        Me.txtNumCarroceria.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumCarroceria.TextMask = "----------"
        Me.txtNumCarroceria.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtNumCarroceria.ToolTipText = ""
        '
        'txtCarroceria
        '
        Me.txtCarroceria.AcceptsReturn = False
        Me.txtCarroceria.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCarroceria.CaracteresAceitos = ""
        Me.txtCarroceria.CaracteresNaoAceitos = ""
        Me.txtCarroceria.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCarroceria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCarroceria.LabelText = "Carroceria:"
        Me.txtCarroceria.LeftControl = 85
        Me.txtCarroceria.Location = New System.Drawing.Point(15, 226)
        Me.txtCarroceria.Mask = ""
        Me.txtCarroceria.MaxLength = 0
        Me.txtCarroceria.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCarroceria.Multiline = False
        Me.txtCarroceria.Name = "txtCarroceria"
        Me.txtCarroceria.NoBorderReadOnly = True
        Me.txtCarroceria.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCarroceria.ReadOnly = True
        Me.txtCarroceria.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCarroceria.SelTextNoFoco = False
        Me.txtCarroceria.Size = New System.Drawing.Size(212, 20)
        Me.txtCarroceria.SomenteMaiusculas = True
        Me.txtCarroceria.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCarroceria.TabIndex = 6
        Me.txtCarroceria.TabStop = False
        Me.txtCarroceria.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCarroceria.TextMask = "----------"
        Me.txtCarroceria.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCarroceria.ToolTipText = ""
        '
        'txtCxCambio
        '
        Me.txtCxCambio.AcceptsReturn = False
        Me.txtCxCambio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCxCambio.CaracteresAceitos = ""
        Me.txtCxCambio.CaracteresNaoAceitos = ""
        Me.txtCxCambio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCxCambio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCxCambio.LabelText = "Cx. câmbio:"
        Me.txtCxCambio.LeftControl = 85
        Me.txtCxCambio.Location = New System.Drawing.Point(15, 204)
        Me.txtCxCambio.Mask = ""
        Me.txtCxCambio.MaxLength = 0
        Me.txtCxCambio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCxCambio.Multiline = False
        Me.txtCxCambio.Name = "txtCxCambio"
        Me.txtCxCambio.NoBorderReadOnly = True
        Me.txtCxCambio.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCxCambio.ReadOnly = True
        Me.txtCxCambio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCxCambio.SelTextNoFoco = False
        Me.txtCxCambio.Size = New System.Drawing.Size(212, 20)
        Me.txtCxCambio.SomenteMaiusculas = True
        Me.txtCxCambio.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtCxCambio.TabIndex = 6
        Me.txtCxCambio.TabStop = False
        Me.txtCxCambio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCxCambio.TextMask = "----------"
        Me.txtCxCambio.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtCxCambio.ToolTipText = ""
        '
        'txtMotor
        '
        Me.txtMotor.AcceptsReturn = False
        Me.txtMotor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMotor.CaracteresAceitos = ""
        Me.txtMotor.CaracteresNaoAceitos = ""
        Me.txtMotor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMotor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMotor.LabelText = "Motor:"
        Me.txtMotor.LeftControl = 85
        Me.txtMotor.Location = New System.Drawing.Point(15, 182)
        Me.txtMotor.Mask = ""
        Me.txtMotor.MaxLength = 0
        Me.txtMotor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMotor.Multiline = False
        Me.txtMotor.Name = "txtMotor"
        Me.txtMotor.NoBorderReadOnly = True
        Me.txtMotor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMotor.ReadOnly = True
        Me.txtMotor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMotor.SelTextNoFoco = False
        Me.txtMotor.Size = New System.Drawing.Size(212, 20)
        Me.txtMotor.SomenteMaiusculas = True
        Me.txtMotor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtMotor.TabIndex = 6
        Me.txtMotor.TabStop = False
        Me.txtMotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMotor.TextMask = "----------"
        Me.txtMotor.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtMotor.ToolTipText = ""
        '
        'tabInformacoes
        '
        Me.tabInformacoes.Controls.Add(Me.tabBaseUf)
        Me.tabInformacoes.Controls.Add(Me.tabBaseBin)
        Me.tabInformacoes.Location = New System.Drawing.Point(6, 88)
        Me.tabInformacoes.Name = "tabInformacoes"
        Me.tabInformacoes.SelectedIndex = 0
        Me.tabInformacoes.Size = New System.Drawing.Size(663, 443)
        Me.tabInformacoes.TabIndex = 5
        Me.tabInformacoes.Tag = ""
        '
        'cboCriterio
        '
        Me.cboCriterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCriterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCriterio.ColDelim = ";"
        Me.cboCriterio.DisplayMember = ""
        Me.cboCriterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriterio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCriterio.LabelText = "Critério: "
        Me.cboCriterio.LeftControl = 50
        Me.cboCriterio.Location = New System.Drawing.Point(8, 29)
        Me.cboCriterio.MaxLength = 0
        Me.cboCriterio.Name = "cboCriterio"
        Me.cboCriterio.NomeChaveHistorico = ""
        Me.cboCriterio.ReadOnly = False
        Me.cboCriterio.Size = New System.Drawing.Size(201, 21)
        Me.cboCriterio.SomenteMaiusculas = False
        Me.cboCriterio.Sorted = False
        Me.cboCriterio.TabIndex = 4
        Me.cboCriterio.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.cboCriterio.ToolTipText = ""
        Me.cboCriterio.UsarHistorico = False
        Me.cboCriterio.ValueCol = 0
        Me.cboCriterio.ValueMember = ""
        '
        'txtPesqCaixa
        '
        Me.txtPesqCaixa.AcceptsReturn = False
        Me.txtPesqCaixa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPesqCaixa.CaracteresAceitos = ""
        Me.txtPesqCaixa.CaracteresNaoAceitos = ""
        Me.txtPesqCaixa.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPesqCaixa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqCaixa.LabelText = "Caixa:"
        Me.txtPesqCaixa.LeftControl = 50
        Me.txtPesqCaixa.Location = New System.Drawing.Point(265, 29)
        Me.txtPesqCaixa.Mask = ""
        Me.txtPesqCaixa.MaxLength = 0
        Me.txtPesqCaixa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPesqCaixa.Multiline = False
        Me.txtPesqCaixa.Name = "txtPesqCaixa"
        Me.txtPesqCaixa.NoBorderReadOnly = False
        Me.txtPesqCaixa.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPesqCaixa.ReadOnly = False
        Me.txtPesqCaixa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPesqCaixa.SelTextNoFoco = False
        Me.txtPesqCaixa.Size = New System.Drawing.Size(224, 20)
        Me.txtPesqCaixa.SomenteMaiusculas = True
        Me.txtPesqCaixa.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Completa
        Me.txtPesqCaixa.TabIndex = 5
        Me.txtPesqCaixa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPesqCaixa.TextMask = ""
        Me.txtPesqCaixa.Tipo = NorteNix.Controls.TipoDigitacao.Alfanumerico
        Me.txtPesqCaixa.ToolTipText = ""
        '
        'FrmConsultaVeiculo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(758, 537)
        Me.Controls.Add(Me.tabInformacoes)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gpbPesquisar)
        Me.MaximizeBox = False
        Me.Name = "FrmConsultaVeiculo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consultar Informações de Veículo"
        Me.gpbPesquisar.ResumeLayout(False)
        Me.tabBaseBin.ResumeLayout(False)
        Me.tabBaseBin.PerformLayout()
        Me.tabBaseUf.ResumeLayout(False)
        Me.tabBaseUf.PerformLayout()
        Me.tabInformacoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
