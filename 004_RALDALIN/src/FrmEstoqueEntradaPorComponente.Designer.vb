<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueEntradaPorComponente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstoqueEntradaPorComponente))
        Me.prValidacoes = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gboxNotaFiscal = New System.Windows.Forms.GroupBox
        Me.txtNFCodigo = New NorteNix.Controls.Gerais.prMask
        Me.txtNFDocumento = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.rbCPF = New System.Windows.Forms.RadioButton
        Me.rbCNPJ = New System.Windows.Forms.RadioButton
        Me.btnLocalizarNF = New NorteNix.Controls.Gerais.prButton
        Me.txtNFSerie = New NorteNix.Controls.Gerais.prMask
        Me.txtNFNumero = New NorteNix.Controls.Gerais.prMask
        Me.pnlFiltros = New System.Windows.Forms.Panel
        Me.prCboTpVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gboxComponente = New System.Windows.Forms.GroupBox
        Me.chkFixarDados = New System.Windows.Forms.CheckBox
        Me.prQtdLinhas = New NorteNix.Controls.Gerais.prMask
        Me.prCboComponente = New NorteNix.Controls.Gerais.prCombo
        Me.pnlLista = New System.Windows.Forms.Panel
        Me.brtAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvarNovo = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton
        Me.gboxLista = New System.Windows.Forms.GroupBox
        Me.CdvTVGComponente = New SELTETOR.CdvTVGComponente
        Me.gboxNotaFiscal.SuspendLayout()
        Me.pnlFiltros.SuspendLayout()
        Me.gboxComponente.SuspendLayout()
        Me.pnlLista.SuspendLayout()
        Me.gboxLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'prValidacoes
        '
        Me.prValidacoes.CodigoErro = Nothing
        Me.prValidacoes.IntervaloValidacaoAutomatica = 0
        Me.prValidacoes.ValidacaoAutomatica = False
        '
        'gboxNotaFiscal
        '
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFCodigo)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFDocumento)
        Me.gboxNotaFiscal.Controls.Add(Me.rbCPF)
        Me.gboxNotaFiscal.Controls.Add(Me.rbCNPJ)
        Me.gboxNotaFiscal.Controls.Add(Me.btnLocalizarNF)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFSerie)
        Me.gboxNotaFiscal.Controls.Add(Me.txtNFNumero)
        Me.gboxNotaFiscal.Location = New System.Drawing.Point(3, 3)
        Me.gboxNotaFiscal.Name = "gboxNotaFiscal"
        Me.gboxNotaFiscal.Size = New System.Drawing.Size(630, 43)
        Me.gboxNotaFiscal.TabIndex = 0
        Me.gboxNotaFiscal.TabStop = False
        Me.gboxNotaFiscal.Text = "Nota Fiscal"
        '
        'txtNFCodigo
        '
        Me.txtNFCodigo.AcceptsReturn = False
        Me.txtNFCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFCodigo.CaracteresAceitos = ""
        Me.txtNFCodigo.CaracteresNaoAceitos = ""
        Me.txtNFCodigo.Enabled = False
        Me.txtNFCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFCodigo.LabelText = "Código:"
        Me.txtNFCodigo.LeftControl = 45
        Me.txtNFCodigo.Location = New System.Drawing.Point(250, 16)
        Me.txtNFCodigo.Mask = ""
        Me.txtNFCodigo.MaxLength = 5
        Me.txtNFCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFCodigo.Multiline = False
        Me.txtNFCodigo.Name = "txtNFCodigo"
        Me.txtNFCodigo.NoBorderReadOnly = True
        Me.txtNFCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFCodigo.ReadOnly = True
        Me.txtNFCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFCodigo.SelTextNoFoco = True
        Me.txtNFCodigo.Size = New System.Drawing.Size(85, 20)
        Me.txtNFCodigo.SomenteMaiusculas = True
        Me.txtNFCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tudo
        Me.txtNFCodigo.TabIndex = 2
        Me.txtNFCodigo.TabStop = False
        Me.txtNFCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFCodigo.TextMask = ""
        Me.txtNFCodigo.Tipo = CType(10, NorteNix.Controls.TipoDigitacao)
        Me.txtNFCodigo.ToolTipText = ""
        '
        'txtNFDocumento
        '
        Me.txtNFDocumento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFDocumento.Enabled = False
        Me.txtNFDocumento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFDocumento.LabelText = ""
        Me.txtNFDocumento.LeftControl = 0
        Me.txtNFDocumento.Location = New System.Drawing.Point(457, 16)
        Me.txtNFDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNFDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFDocumento.Name = "txtNFDocumento"
        Me.txtNFDocumento.NoBorderReadOnly = False
        Me.txtNFDocumento.ReadOnly = True
        Me.txtNFDocumento.SelTextNoFoco = False
        Me.txtNFDocumento.Size = New System.Drawing.Size(116, 20)
        Me.txtNFDocumento.TabIndex = 3
        Me.txtNFDocumento.TabStop = False
        Me.txtNFDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFDocumento.TextMask = "   .   .   -"
        Me.txtNFDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJSocial
        Me.txtNFDocumento.ToolTipText = ""
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Enabled = False
        Me.rbCPF.Location = New System.Drawing.Point(411, 17)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(45, 17)
        Me.rbCPF.TabIndex = 7
        Me.rbCPF.TabStop = True
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Enabled = False
        Me.rbCNPJ.Location = New System.Drawing.Point(358, 17)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbCNPJ.TabIndex = 6
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'btnLocalizarNF
        '
        Me.btnLocalizarNF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLocalizarNF.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizarNF.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizarNF.Image = CType(resources.GetObject("btnLocalizarNF.Image"), System.Drawing.Image)
        Me.btnLocalizarNF.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.Location = New System.Drawing.Point(597, 14)
        Me.btnLocalizarNF.LockFormOnClick = False
        Me.btnLocalizarNF.Name = "btnLocalizarNF"
        Me.btnLocalizarNF.Size = New System.Drawing.Size(23, 23)
        Me.btnLocalizarNF.TabIndex = 4
        Me.btnLocalizarNF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.ToolTipText = ""
        '
        'txtNFSerie
        '
        Me.txtNFSerie.AcceptsReturn = False
        Me.txtNFSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSerie.CaracteresAceitos = ""
        Me.txtNFSerie.CaracteresNaoAceitos = ""
        Me.txtNFSerie.Enabled = False
        Me.txtNFSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSerie.LabelText = "Série:"
        Me.txtNFSerie.LeftControl = 37
        Me.txtNFSerie.Location = New System.Drawing.Point(160, 16)
        Me.txtNFSerie.Mask = ""
        Me.txtNFSerie.MaxLength = 3
        Me.txtNFSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSerie.Multiline = False
        Me.txtNFSerie.Name = "txtNFSerie"
        Me.txtNFSerie.NoBorderReadOnly = True
        Me.txtNFSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSerie.ReadOnly = True
        Me.txtNFSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSerie.SelTextNoFoco = True
        Me.txtNFSerie.Size = New System.Drawing.Size(68, 20)
        Me.txtNFSerie.SomenteMaiusculas = True
        Me.txtNFSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tudo
        Me.txtNFSerie.TabIndex = 1
        Me.txtNFSerie.TabStop = False
        Me.txtNFSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSerie.TextMask = ""
        Me.txtNFSerie.Tipo = CType(7, NorteNix.Controls.TipoDigitacao)
        Me.txtNFSerie.ToolTipText = ""
        '
        'txtNFNumero
        '
        Me.txtNFNumero.AcceptsReturn = False
        Me.txtNFNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFNumero.CaracteresAceitos = ""
        Me.txtNFNumero.CaracteresNaoAceitos = ""
        Me.txtNFNumero.Enabled = False
        Me.txtNFNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNFNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFNumero.LabelText = "Número:"
        Me.txtNFNumero.LeftControl = 50
        Me.txtNFNumero.Location = New System.Drawing.Point(15, 16)
        Me.txtNFNumero.Mask = ""
        Me.txtNFNumero.MaxLength = 50
        Me.txtNFNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFNumero.Multiline = False
        Me.txtNFNumero.Name = "txtNFNumero"
        Me.txtNFNumero.NoBorderReadOnly = True
        Me.txtNFNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFNumero.ReadOnly = True
        Me.txtNFNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFNumero.SelTextNoFoco = True
        Me.txtNFNumero.Size = New System.Drawing.Size(125, 20)
        Me.txtNFNumero.SomenteMaiusculas = True
        Me.txtNFNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tudo
        Me.txtNFNumero.TabIndex = 0
        Me.txtNFNumero.TabStop = False
        Me.txtNFNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFNumero.TextMask = ""
        Me.txtNFNumero.Tipo = CType(1, NorteNix.Controls.TipoDigitacao)
        Me.txtNFNumero.ToolTipText = ""
        '
        'pnlFiltros
        '
        Me.pnlFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFiltros.Controls.Add(Me.prCboTpVeiculo)
        Me.pnlFiltros.Controls.Add(Me.PrOkCancelarAjuda)
        Me.pnlFiltros.Controls.Add(Me.gboxComponente)
        Me.pnlFiltros.Controls.Add(Me.gboxNotaFiscal)
        Me.pnlFiltros.Location = New System.Drawing.Point(2, 2)
        Me.pnlFiltros.Name = "pnlFiltros"
        Me.pnlFiltros.Size = New System.Drawing.Size(723, 145)
        Me.pnlFiltros.TabIndex = 0
        '
        'prCboTpVeiculo
        '
        Me.prCboTpVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.prCboTpVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prCboTpVeiculo.ColDelim = ";"
        Me.prCboTpVeiculo.DisplayMember = ""
        Me.prCboTpVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCboTpVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCboTpVeiculo.LabelText = "Tipo Veículo:"
        Me.prCboTpVeiculo.LeftControl = 75
        Me.prCboTpVeiculo.Location = New System.Drawing.Point(17, 56)
        Me.prCboTpVeiculo.MaxLength = 0
        Me.prCboTpVeiculo.Name = "prCboTpVeiculo"
        Me.prCboTpVeiculo.NomeChaveHistorico = ""
        Me.prCboTpVeiculo.ReadOnly = False
        Me.prCboTpVeiculo.Size = New System.Drawing.Size(321, 21)
        Me.prCboTpVeiculo.SomenteMaiusculas = True
        Me.prCboTpVeiculo.Sorted = True
        Me.prCboTpVeiculo.TabIndex = 5
        Me.prCboTpVeiculo.Tipo = CType(6, NorteNix.Controls.TipoDigitacao)
        Me.prCboTpVeiculo.ToolTipText = ""
        Me.prCboTpVeiculo.UsarHistorico = False
        Me.prCboTpVeiculo.ValueCol = Nothing
        Me.prCboTpVeiculo.ValueMember = ""
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.peq
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(645, 3)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 7
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gboxComponente
        '
        Me.gboxComponente.Controls.Add(Me.chkFixarDados)
        Me.gboxComponente.Controls.Add(Me.prQtdLinhas)
        Me.gboxComponente.Controls.Add(Me.prCboComponente)
        Me.gboxComponente.Location = New System.Drawing.Point(3, 89)
        Me.gboxComponente.Name = "gboxComponente"
        Me.gboxComponente.Size = New System.Drawing.Size(630, 52)
        Me.gboxComponente.TabIndex = 1
        Me.gboxComponente.TabStop = False
        Me.gboxComponente.Text = "Selecione um componente e clique em Adicionar"
        Me.gboxComponente.Visible = False
        '
        'chkFixarDados
        '
        Me.chkFixarDados.Checked = True
        Me.chkFixarDados.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFixarDados.Enabled = False
        Me.chkFixarDados.Location = New System.Drawing.Point(496, 15)
        Me.chkFixarDados.Name = "chkFixarDados"
        Me.chkFixarDados.Size = New System.Drawing.Size(108, 34)
        Me.chkFixarDados.TabIndex = 10
        Me.chkFixarDados.Text = "Fixar informações da última linha"
        Me.chkFixarDados.UseVisualStyleBackColor = True
        '
        'prQtdLinhas
        '
        Me.prQtdLinhas.AcceptsReturn = False
        Me.prQtdLinhas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prQtdLinhas.CaracteresAceitos = ""
        Me.prQtdLinhas.CaracteresNaoAceitos = ""
        Me.prQtdLinhas.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prQtdLinhas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.prQtdLinhas.LabelText = "Nº de linhas:"
        Me.prQtdLinhas.LeftControl = 80
        Me.prQtdLinhas.Location = New System.Drawing.Point(365, 22)
        Me.prQtdLinhas.Mask = ""
        Me.prQtdLinhas.MaxLength = 2
        Me.prQtdLinhas.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prQtdLinhas.Multiline = False
        Me.prQtdLinhas.Name = "prQtdLinhas"
        Me.prQtdLinhas.NoBorderReadOnly = False
        Me.prQtdLinhas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prQtdLinhas.ReadOnly = False
        Me.prQtdLinhas.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prQtdLinhas.SelTextNoFoco = True
        Me.prQtdLinhas.Size = New System.Drawing.Size(114, 20)
        Me.prQtdLinhas.SomenteMaiusculas = True
        Me.prQtdLinhas.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.tudo
        Me.prQtdLinhas.TabIndex = 9
        Me.prQtdLinhas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prQtdLinhas.TextMask = ""
        Me.prQtdLinhas.Tipo = CType(1, NorteNix.Controls.TipoDigitacao)
        Me.prQtdLinhas.ToolTipText = ""
        '
        'prCboComponente
        '
        Me.prCboComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.prCboComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prCboComponente.ColDelim = ";"
        Me.prCboComponente.DisplayMember = ""
        Me.prCboComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCboComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCboComponente.LabelText = "Componente:"
        Me.prCboComponente.LeftControl = 72
        Me.prCboComponente.Location = New System.Drawing.Point(16, 22)
        Me.prCboComponente.MaxLength = 0
        Me.prCboComponente.Name = "prCboComponente"
        Me.prCboComponente.NomeChaveHistorico = ""
        Me.prCboComponente.ReadOnly = False
        Me.prCboComponente.Size = New System.Drawing.Size(342, 21)
        Me.prCboComponente.SomenteMaiusculas = False
        Me.prCboComponente.Sorted = True
        Me.prCboComponente.TabIndex = 8
        Me.prCboComponente.Tipo = CType(6, NorteNix.Controls.TipoDigitacao)
        Me.prCboComponente.ToolTipText = ""
        Me.prCboComponente.UsarHistorico = False
        Me.prCboComponente.ValueCol = Nothing
        Me.prCboComponente.ValueMember = ""
        '
        'pnlLista
        '
        Me.pnlLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlLista.Controls.Add(Me.brtAdicionar)
        Me.pnlLista.Controls.Add(Me.btnRemover)
        Me.pnlLista.Controls.Add(Me.btnLimpar)
        Me.pnlLista.Controls.Add(Me.btnSalvarNovo)
        Me.pnlLista.Controls.Add(Me.btnSalvar)
        Me.pnlLista.Controls.Add(Me.gboxLista)
        Me.pnlLista.Location = New System.Drawing.Point(2, 146)
        Me.pnlLista.Name = "pnlLista"
        Me.pnlLista.Size = New System.Drawing.Size(723, 274)
        Me.pnlLista.TabIndex = 3
        Me.pnlLista.Visible = False
        '
        'brtAdicionar
        '
        Me.brtAdicionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.brtAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.brtAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.brtAdicionar.Image = Nothing
        Me.brtAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.brtAdicionar.Location = New System.Drawing.Point(644, 78)
        Me.brtAdicionar.LockFormOnClick = False
        Me.brtAdicionar.Name = "brtAdicionar"
        Me.brtAdicionar.Size = New System.Drawing.Size(76, 23)
        Me.brtAdicionar.TabIndex = 13
        Me.brtAdicionar.Text = "Adicionar"
        Me.brtAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.brtAdicionar.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = Nothing
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(645, 107)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 11
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = Nothing
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(645, 136)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 12
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = ""
        '
        'btnSalvarNovo
        '
        Me.btnSalvarNovo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSalvarNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvarNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvarNovo.Image = Nothing
        Me.btnSalvarNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.Location = New System.Drawing.Point(645, 38)
        Me.btnSalvarNovo.LockFormOnClick = False
        Me.btnSalvarNovo.Name = "btnSalvarNovo"
        Me.btnSalvarNovo.Size = New System.Drawing.Size(75, 34)
        Me.btnSalvarNovo.TabIndex = 9
        Me.btnSalvarNovo.Text = "Salvar e Novo"
        Me.btnSalvarNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvar.Image = Nothing
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.Location = New System.Drawing.Point(645, 9)
        Me.btnSalvar.LockFormOnClick = False
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 8
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.ToolTipText = ""
        '
        'gboxLista
        '
        Me.gboxLista.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxLista.Controls.Add(Me.CdvTVGComponente)
        Me.gboxLista.Location = New System.Drawing.Point(3, 3)
        Me.gboxLista.Name = "gboxLista"
        Me.gboxLista.Size = New System.Drawing.Size(636, 268)
        Me.gboxLista.TabIndex = 3
        Me.gboxLista.TabStop = False
        '
        'CdvTVGComponente
        '
        Me.CdvTVGComponente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CdvTVGComponente.Location = New System.Drawing.Point(3, 16)
        Me.CdvTVGComponente.MinimumSize = New System.Drawing.Size(590, 0)
        Me.CdvTVGComponente.Name = "CdvTVGComponente"
        Me.CdvTVGComponente.SalvarEmAndamento = False
        Me.CdvTVGComponente.Size = New System.Drawing.Size(630, 249)
        Me.CdvTVGComponente.TabIndex = 1
        '
        'FrmEstoqueEntradaPorComponente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 423)
        Me.Controls.Add(Me.pnlLista)
        Me.Controls.Add(Me.pnlFiltros)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(708, 150)
        Me.Name = "FrmEstoqueEntradaPorComponente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Entrada de Peças Por Componente"
        Me.gboxNotaFiscal.ResumeLayout(False)
        Me.gboxNotaFiscal.PerformLayout()
        Me.pnlFiltros.ResumeLayout(False)
        Me.gboxComponente.ResumeLayout(False)
        Me.pnlLista.ResumeLayout(False)
        Me.gboxLista.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prValidacoes As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents gboxNotaFiscal As System.Windows.Forms.GroupBox
    Friend WithEvents btnLocalizarNF As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtNFSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlFiltros As System.Windows.Forms.Panel
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents pnlLista As System.Windows.Forms.Panel
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvarNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents gboxLista As System.Windows.Forms.GroupBox
    Friend WithEvents CdvTVGComponente As SELTETOR.CdvTVGComponente
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtNFDocumento As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents prCboTpVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents brtAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents gboxComponente As System.Windows.Forms.GroupBox
    Friend WithEvents prQtdLinhas As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prCboComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNFCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents chkFixarDados As System.Windows.Forms.CheckBox
End Class
