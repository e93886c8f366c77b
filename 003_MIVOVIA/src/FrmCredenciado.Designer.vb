<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCredenciado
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

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlRadioPortal = New System.Windows.Forms.Panel()
        Me.rbPortalSim = New System.Windows.Forms.RadioButton()
        Me.rbPortalNao = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpCredenciado = New System.Windows.Forms.TabPage()
        Me.txtCodCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.txtExigeCertidao = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtNomeCredenciado = New NorteNix.Controls.Gerais.prMask()
        Me.txtExigePlaca = New NorteNix.Controls.Gerais.prDataHora()
        Me.lblIntegracao = New System.Windows.Forms.Label()
        Me.txtDataBloqueio = New NorteNix.Controls.Gerais.prDataHora()
        Me.pnlRadioNfe = New System.Windows.Forms.Panel()
        Me.rbSim = New System.Windows.Forms.RadioButton()
        Me.rbBloqueado = New System.Windows.Forms.RadioButton()
        Me.rbAndamento = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlRadioRT = New System.Windows.Forms.Panel()
        Me.rbRtSim = New System.Windows.Forms.RadioButton()
        Me.rbRtNao = New System.Windows.Forms.RadioButton()
        Me.lblDataBloqueio = New System.Windows.Forms.Label()
        Me.pnlLabelNfe = New System.Windows.Forms.Panel()
        Me.lblIntegrado = New System.Windows.Forms.Label()
        Me.lblExigePlaca = New System.Windows.Forms.Label()
        Me.pnlLabelRT = New System.Windows.Forms.Panel()
        Me.lblRT = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlLabelPortal = New System.Windows.Forms.Panel()
        Me.lblBloquearPortal = New System.Windows.Forms.Label()
        Me.tpPatios = New System.Windows.Forms.TabPage()
        Me.dtgPatios = New System.Windows.Forms.DataGridView()
        Me.pgIndicadores = New System.Windows.Forms.TabPage()
        Me.gpbIntegracao = New System.Windows.Forms.GroupBox()
        Me.lblValidarEstoque2 = New System.Windows.Forms.Label()
        Me.lblValidarEstoque1 = New System.Windows.Forms.Label()
        Me.lblListarPeca2 = New System.Windows.Forms.Label()
        Me.lblListarPeca1 = New System.Windows.Forms.Label()
        Me.lblListarGrupo2 = New System.Windows.Forms.Label()
        Me.lblListarGrupo1 = New System.Windows.Forms.Label()
        Me.lblCancelarVenda2 = New System.Windows.Forms.Label()
        Me.lblCancelarVenda1 = New System.Windows.Forms.Label()
        Me.lblConfirmarVenda2 = New System.Windows.Forms.Label()
        Me.lblConfirmarVenda1 = New System.Windows.Forms.Label()
        Me.lblCancelarReserva2 = New System.Windows.Forms.Label()
        Me.lblCancelarReserva1 = New System.Windows.Forms.Label()
        Me.lblIncluirReserva2 = New System.Windows.Forms.Label()
        Me.lblIncluirReserva1 = New System.Windows.Forms.Label()
        Me.lblConsultarEstoque2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNotaEntrada = New System.Windows.Forms.Label()
        Me.lblConsultarEstoque1 = New System.Windows.Forms.Label()
        Me.lblPesquisarEstoque2 = New System.Windows.Forms.Label()
        Me.lblPesquisarEstoque1 = New System.Windows.Forms.Label()
        Me.lblObrigatorio = New System.Windows.Forms.Label()
        Me.pgPermissoes = New System.Windows.Forms.TabPage()
        Me.btnDetalhesLiberacao = New System.Windows.Forms.Button()
        Me.btnExcluirLiberacao = New System.Windows.Forms.Button()
        Me.dtgLiberacoes = New System.Windows.Forms.DataGridView()
        Me.selecao = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.txtObjetoLiberacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tipoPermissao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dthVencimento = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpSituacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matOperador = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.notaPlaca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nomePeca = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlRadioPortal.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpCredenciado.SuspendLayout()
        Me.pnlRadioNfe.SuspendLayout()
        Me.pnlRadioRT.SuspendLayout()
        Me.pnlLabelNfe.SuspendLayout()
        Me.pnlLabelRT.SuspendLayout()
        Me.pnlLabelPortal.SuspendLayout()
        Me.tpPatios.SuspendLayout()
        CType(Me.dtgPatios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgIndicadores.SuspendLayout()
        Me.gpbIntegracao.SuspendLayout()
        Me.pgPermissoes.SuspendLayout()
        CType(Me.dtgLiberacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlRadioPortal
        '
        Me.pnlRadioPortal.Controls.Add(Me.rbPortalSim)
        Me.pnlRadioPortal.Controls.Add(Me.rbPortalNao)
        Me.pnlRadioPortal.Location = New System.Drawing.Point(119, 204)
        Me.pnlRadioPortal.Name = "pnlRadioPortal"
        Me.pnlRadioPortal.Size = New System.Drawing.Size(103, 23)
        Me.pnlRadioPortal.TabIndex = 5
        '
        'rbPortalSim
        '
        Me.rbPortalSim.AutoSize = True
        Me.rbPortalSim.Location = New System.Drawing.Point(3, 3)
        Me.rbPortalSim.Name = "rbPortalSim"
        Me.rbPortalSim.Size = New System.Drawing.Size(42, 17)
        Me.rbPortalSim.TabIndex = 1152
        Me.rbPortalSim.Text = "Sim"
        Me.rbPortalSim.UseVisualStyleBackColor = True
        '
        'rbPortalNao
        '
        Me.rbPortalNao.AutoSize = True
        Me.rbPortalNao.Checked = True
        Me.rbPortalNao.Location = New System.Drawing.Point(51, 3)
        Me.rbPortalNao.Name = "rbPortalNao"
        Me.rbPortalNao.Size = New System.Drawing.Size(45, 17)
        Me.rbPortalNao.TabIndex = 1151
        Me.rbPortalNao.TabStop = True
        Me.rbPortalNao.Text = "Não"
        Me.rbPortalNao.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 209)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 1158
        Me.Label4.Text = "Bloquear Site:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpCredenciado)
        Me.TabControl1.Controls.Add(Me.tpPatios)
        Me.TabControl1.Controls.Add(Me.pgIndicadores)
        Me.TabControl1.Controls.Add(Me.pgPermissoes)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(615, 311)
        Me.TabControl1.TabIndex = 6
        '
        'tpCredenciado
        '
        Me.tpCredenciado.Controls.Add(Me.pnlRadioPortal)
        Me.tpCredenciado.Controls.Add(Me.txtCodCredenciado)
        Me.tpCredenciado.Controls.Add(Me.Label4)
        Me.tpCredenciado.Controls.Add(Me.txtExigeCertidao)
        Me.tpCredenciado.Controls.Add(Me.txtNomeCredenciado)
        Me.tpCredenciado.Controls.Add(Me.txtExigePlaca)
        Me.tpCredenciado.Controls.Add(Me.lblIntegracao)
        Me.tpCredenciado.Controls.Add(Me.txtDataBloqueio)
        Me.tpCredenciado.Controls.Add(Me.pnlRadioNfe)
        Me.tpCredenciado.Controls.Add(Me.Label1)
        Me.tpCredenciado.Controls.Add(Me.pnlRadioRT)
        Me.tpCredenciado.Controls.Add(Me.lblDataBloqueio)
        Me.tpCredenciado.Controls.Add(Me.pnlLabelNfe)
        Me.tpCredenciado.Controls.Add(Me.lblExigePlaca)
        Me.tpCredenciado.Controls.Add(Me.pnlLabelRT)
        Me.tpCredenciado.Controls.Add(Me.Label3)
        Me.tpCredenciado.Controls.Add(Me.pnlLabelPortal)
        Me.tpCredenciado.Location = New System.Drawing.Point(4, 22)
        Me.tpCredenciado.Name = "tpCredenciado"
        Me.tpCredenciado.Padding = New System.Windows.Forms.Padding(3)
        Me.tpCredenciado.Size = New System.Drawing.Size(684, 385)
        Me.tpCredenciado.TabIndex = 2
        Me.tpCredenciado.Text = "Credenciado"
        Me.tpCredenciado.UseVisualStyleBackColor = True
        '
        'txtCodCredenciado
        '
        Me.txtCodCredenciado.AcceptsReturn = False
        Me.txtCodCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodCredenciado.CaracteresAceitos = ""
        Me.txtCodCredenciado.CaracteresNaoAceitos = ""
        Me.txtCodCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCredenciado.LabelText = "Cod Credenciado:"
        Me.txtCodCredenciado.LeftControl = 110
        Me.txtCodCredenciado.Location = New System.Drawing.Point(9, 18)
        Me.txtCodCredenciado.Mask = ""
        Me.txtCodCredenciado.MaxLength = 0
        Me.txtCodCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodCredenciado.Multiline = False
        Me.txtCodCredenciado.Name = "txtCodCredenciado"
        Me.txtCodCredenciado.NoBorderReadOnly = True
        Me.txtCodCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodCredenciado.ReadOnly = True
        Me.txtCodCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodCredenciado.SelTextNoFoco = False
        Me.txtCodCredenciado.Size = New System.Drawing.Size(203, 20)
        Me.txtCodCredenciado.SomenteMaiusculas = True
        Me.txtCodCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtCodCredenciado.TabIndex = 0
        Me.txtCodCredenciado.TabStop = False
        Me.txtCodCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodCredenciado.TextMask = ""
        Me.txtCodCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.txtCodCredenciado.ToolTipText = ""
        '
        'txtExigeCertidao
        '
        Me.txtExigeCertidao.AutoTab = False
        Me.txtExigeCertidao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtExigeCertidao.DataMaxima = ""
        Me.txtExigeCertidao.DataMinima = ""
        Me.txtExigeCertidao.ExibeCalendario = True
        Me.txtExigeCertidao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtExigeCertidao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtExigeCertidao.LabelText = ""
        Me.txtExigeCertidao.LeftControl = 0
        Me.txtExigeCertidao.Location = New System.Drawing.Point(119, 120)
        Me.txtExigeCertidao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtExigeCertidao.Name = "txtExigeCertidao"
        Me.txtExigeCertidao.NoBorderReadOnly = False
        Me.txtExigeCertidao.Obrigatorio = False
        Me.txtExigeCertidao.ReadOnly = False
        Me.txtExigeCertidao.SelTextNoFoco = False
        Me.txtExigeCertidao.Size = New System.Drawing.Size(100, 20)
        Me.txtExigeCertidao.TabIndex = 2
        Me.txtExigeCertidao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtExigeCertidao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtExigeCertidao.ToolTipText = ""
        '
        'txtNomeCredenciado
        '
        Me.txtNomeCredenciado.AcceptsReturn = False
        Me.txtNomeCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeCredenciado.CaracteresAceitos = ""
        Me.txtNomeCredenciado.CaracteresNaoAceitos = ""
        Me.txtNomeCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCredenciado.LabelText = "Nome Credenciado:"
        Me.txtNomeCredenciado.LeftControl = 110
        Me.txtNomeCredenciado.Location = New System.Drawing.Point(9, 43)
        Me.txtNomeCredenciado.Mask = ""
        Me.txtNomeCredenciado.MaxLength = 0
        Me.txtNomeCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeCredenciado.Multiline = False
        Me.txtNomeCredenciado.Name = "txtNomeCredenciado"
        Me.txtNomeCredenciado.NoBorderReadOnly = True
        Me.txtNomeCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeCredenciado.ReadOnly = True
        Me.txtNomeCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeCredenciado.SelTextNoFoco = False
        Me.txtNomeCredenciado.Size = New System.Drawing.Size(502, 20)
        Me.txtNomeCredenciado.SomenteMaiusculas = True
        Me.txtNomeCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhuma
        Me.txtNomeCredenciado.TabIndex = 0
        Me.txtNomeCredenciado.TabStop = False
        Me.txtNomeCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeCredenciado.TextMask = ""
        Me.txtNomeCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.String
        Me.txtNomeCredenciado.ToolTipText = ""
        '
        'txtExigePlaca
        '
        Me.txtExigePlaca.AutoTab = False
        Me.txtExigePlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtExigePlaca.DataMaxima = ""
        Me.txtExigePlaca.DataMinima = ""
        Me.txtExigePlaca.ExibeCalendario = True
        Me.txtExigePlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtExigePlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtExigePlaca.LabelText = ""
        Me.txtExigePlaca.LeftControl = 0
        Me.txtExigePlaca.Location = New System.Drawing.Point(119, 95)
        Me.txtExigePlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtExigePlaca.Name = "txtExigePlaca"
        Me.txtExigePlaca.NoBorderReadOnly = False
        Me.txtExigePlaca.Obrigatorio = False
        Me.txtExigePlaca.ReadOnly = False
        Me.txtExigePlaca.SelTextNoFoco = False
        Me.txtExigePlaca.Size = New System.Drawing.Size(100, 20)
        Me.txtExigePlaca.TabIndex = 1
        Me.txtExigePlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtExigePlaca.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtExigePlaca.ToolTipText = ""
        '
        'lblIntegracao
        '
        Me.lblIntegracao.AutoSize = True
        Me.lblIntegracao.Location = New System.Drawing.Point(9, 178)
        Me.lblIntegracao.Name = "lblIntegracao"
        Me.lblIntegracao.Size = New System.Drawing.Size(94, 13)
        Me.lblIntegracao.TabIndex = 1153
        Me.lblIntegracao.Text = "Status Integração:"
        '
        'txtDataBloqueio
        '
        Me.txtDataBloqueio.AutoTab = False
        Me.txtDataBloqueio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataBloqueio.DataMaxima = ""
        Me.txtDataBloqueio.DataMinima = ""
        Me.txtDataBloqueio.ExibeCalendario = True
        Me.txtDataBloqueio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDataBloqueio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataBloqueio.LabelText = ""
        Me.txtDataBloqueio.LeftControl = 0
        Me.txtDataBloqueio.Location = New System.Drawing.Point(119, 69)
        Me.txtDataBloqueio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataBloqueio.Name = "txtDataBloqueio"
        Me.txtDataBloqueio.NoBorderReadOnly = False
        Me.txtDataBloqueio.Obrigatorio = False
        Me.txtDataBloqueio.ReadOnly = False
        Me.txtDataBloqueio.SelTextNoFoco = False
        Me.txtDataBloqueio.Size = New System.Drawing.Size(100, 20)
        Me.txtDataBloqueio.TabIndex = 0
        Me.txtDataBloqueio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataBloqueio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDataBloqueio.ToolTipText = ""
        '
        'pnlRadioNfe
        '
        Me.pnlRadioNfe.Controls.Add(Me.rbSim)
        Me.pnlRadioNfe.Controls.Add(Me.rbBloqueado)
        Me.pnlRadioNfe.Controls.Add(Me.rbAndamento)
        Me.pnlRadioNfe.Location = New System.Drawing.Point(119, 175)
        Me.pnlRadioNfe.Name = "pnlRadioNfe"
        Me.pnlRadioNfe.Size = New System.Drawing.Size(238, 23)
        Me.pnlRadioNfe.TabIndex = 4
        '
        'rbSim
        '
        Me.rbSim.AutoSize = True
        Me.rbSim.Location = New System.Drawing.Point(3, 3)
        Me.rbSim.Name = "rbSim"
        Me.rbSim.Size = New System.Drawing.Size(42, 17)
        Me.rbSim.TabIndex = 1152
        Me.rbSim.Text = "Sim"
        Me.rbSim.UseVisualStyleBackColor = True
        '
        'rbBloqueado
        '
        Me.rbBloqueado.AutoSize = True
        Me.rbBloqueado.Checked = True
        Me.rbBloqueado.Location = New System.Drawing.Point(154, 3)
        Me.rbBloqueado.Name = "rbBloqueado"
        Me.rbBloqueado.Size = New System.Drawing.Size(76, 17)
        Me.rbBloqueado.TabIndex = 1151
        Me.rbBloqueado.TabStop = True
        Me.rbBloqueado.Text = "Bloqueado"
        Me.rbBloqueado.UseVisualStyleBackColor = True
        '
        'rbAndamento
        '
        Me.rbAndamento.AutoSize = True
        Me.rbAndamento.Checked = True
        Me.rbAndamento.Location = New System.Drawing.Point(51, 3)
        Me.rbAndamento.Name = "rbAndamento"
        Me.rbAndamento.Size = New System.Drawing.Size(97, 17)
        Me.rbAndamento.TabIndex = 1151
        Me.rbAndamento.TabStop = True
        Me.rbAndamento.Text = "Em Andamento"
        Me.rbAndamento.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 1153
        Me.Label1.Text = "Exige RT:"
        '
        'pnlRadioRT
        '
        Me.pnlRadioRT.Controls.Add(Me.rbRtSim)
        Me.pnlRadioRT.Controls.Add(Me.rbRtNao)
        Me.pnlRadioRT.Location = New System.Drawing.Point(119, 146)
        Me.pnlRadioRT.Name = "pnlRadioRT"
        Me.pnlRadioRT.Size = New System.Drawing.Size(103, 23)
        Me.pnlRadioRT.TabIndex = 3
        '
        'rbRtSim
        '
        Me.rbRtSim.AutoSize = True
        Me.rbRtSim.Location = New System.Drawing.Point(3, 3)
        Me.rbRtSim.Name = "rbRtSim"
        Me.rbRtSim.Size = New System.Drawing.Size(42, 17)
        Me.rbRtSim.TabIndex = 1152
        Me.rbRtSim.Text = "Sim"
        Me.rbRtSim.UseVisualStyleBackColor = True
        '
        'rbRtNao
        '
        Me.rbRtNao.AutoSize = True
        Me.rbRtNao.Checked = True
        Me.rbRtNao.Location = New System.Drawing.Point(51, 3)
        Me.rbRtNao.Name = "rbRtNao"
        Me.rbRtNao.Size = New System.Drawing.Size(45, 17)
        Me.rbRtNao.TabIndex = 1151
        Me.rbRtNao.TabStop = True
        Me.rbRtNao.Text = "Não"
        Me.rbRtNao.UseVisualStyleBackColor = True
        '
        'lblDataBloqueio
        '
        Me.lblDataBloqueio.AutoSize = True
        Me.lblDataBloqueio.Location = New System.Drawing.Point(9, 74)
        Me.lblDataBloqueio.Name = "lblDataBloqueio"
        Me.lblDataBloqueio.Size = New System.Drawing.Size(77, 13)
        Me.lblDataBloqueio.TabIndex = 1153
        Me.lblDataBloqueio.Text = "Data Bloqueio:"
        '
        'pnlLabelNfe
        '
        Me.pnlLabelNfe.Controls.Add(Me.lblIntegrado)
        Me.pnlLabelNfe.Location = New System.Drawing.Point(119, 175)
        Me.pnlLabelNfe.Name = "pnlLabelNfe"
        Me.pnlLabelNfe.Size = New System.Drawing.Size(240, 25)
        Me.pnlLabelNfe.TabIndex = 1153
        Me.pnlLabelNfe.Visible = False
        '
        'lblIntegrado
        '
        Me.lblIntegrado.AutoSize = True
        Me.lblIntegrado.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblIntegrado.Location = New System.Drawing.Point(5, 5)
        Me.lblIntegrado.Name = "lblIntegrado"
        Me.lblIntegrado.Size = New System.Drawing.Size(27, 13)
        Me.lblIntegrado.TabIndex = 0
        Me.lblIntegrado.Text = "Não"
        '
        'lblExigePlaca
        '
        Me.lblExigePlaca.AutoSize = True
        Me.lblExigePlaca.Location = New System.Drawing.Point(9, 100)
        Me.lblExigePlaca.Name = "lblExigePlaca"
        Me.lblExigePlaca.Size = New System.Drawing.Size(66, 13)
        Me.lblExigePlaca.TabIndex = 1153
        Me.lblExigePlaca.Text = "Exige Placa:"
        '
        'pnlLabelRT
        '
        Me.pnlLabelRT.Controls.Add(Me.lblRT)
        Me.pnlLabelRT.Location = New System.Drawing.Point(119, 146)
        Me.pnlLabelRT.Name = "pnlLabelRT"
        Me.pnlLabelRT.Size = New System.Drawing.Size(105, 25)
        Me.pnlLabelRT.TabIndex = 1153
        Me.pnlLabelRT.Visible = False
        '
        'lblRT
        '
        Me.lblRT.AutoSize = True
        Me.lblRT.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblRT.Location = New System.Drawing.Point(5, 5)
        Me.lblRT.Name = "lblRT"
        Me.lblRT.Size = New System.Drawing.Size(27, 13)
        Me.lblRT.TabIndex = 0
        Me.lblRT.Text = "Não"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 13)
        Me.Label3.TabIndex = 1153
        Me.Label3.Text = "Exige Certidão:"
        '
        'pnlLabelPortal
        '
        Me.pnlLabelPortal.Controls.Add(Me.lblBloquearPortal)
        Me.pnlLabelPortal.Location = New System.Drawing.Point(119, 204)
        Me.pnlLabelPortal.Name = "pnlLabelPortal"
        Me.pnlLabelPortal.Size = New System.Drawing.Size(105, 25)
        Me.pnlLabelPortal.TabIndex = 1159
        Me.pnlLabelPortal.Visible = False
        '
        'lblBloquearPortal
        '
        Me.lblBloquearPortal.AutoSize = True
        Me.lblBloquearPortal.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblBloquearPortal.Location = New System.Drawing.Point(5, 5)
        Me.lblBloquearPortal.Name = "lblBloquearPortal"
        Me.lblBloquearPortal.Size = New System.Drawing.Size(27, 13)
        Me.lblBloquearPortal.TabIndex = 0
        Me.lblBloquearPortal.Text = "Não"
        '
        'tpPatios
        '
        Me.tpPatios.Controls.Add(Me.dtgPatios)
        Me.tpPatios.Location = New System.Drawing.Point(4, 22)
        Me.tpPatios.Name = "tpPatios"
        Me.tpPatios.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPatios.Size = New System.Drawing.Size(607, 285)
        Me.tpPatios.TabIndex = 3
        Me.tpPatios.Text = "Pátios"
        Me.tpPatios.UseVisualStyleBackColor = True
        '
        'dtgPatios
        '
        Me.dtgPatios.AllowUserToAddRows = False
        Me.dtgPatios.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPatios.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgPatios.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dtgPatios.Location = New System.Drawing.Point(8, 10)
        Me.dtgPatios.Name = "dtgPatios"
        Me.dtgPatios.Size = New System.Drawing.Size(589, 264)
        Me.dtgPatios.TabIndex = 1
        '
        'pgIndicadores
        '
        Me.pgIndicadores.BackColor = System.Drawing.SystemColors.Control
        Me.pgIndicadores.Controls.Add(Me.gpbIntegracao)
        Me.pgIndicadores.Location = New System.Drawing.Point(4, 22)
        Me.pgIndicadores.Name = "pgIndicadores"
        Me.pgIndicadores.Padding = New System.Windows.Forms.Padding(3)
        Me.pgIndicadores.Size = New System.Drawing.Size(684, 385)
        Me.pgIndicadores.TabIndex = 0
        Me.pgIndicadores.Text = "Indicadores de Integração"
        '
        'gpbIntegracao
        '
        Me.gpbIntegracao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbIntegracao.Controls.Add(Me.lblValidarEstoque2)
        Me.gpbIntegracao.Controls.Add(Me.lblValidarEstoque1)
        Me.gpbIntegracao.Controls.Add(Me.lblListarPeca2)
        Me.gpbIntegracao.Controls.Add(Me.lblListarPeca1)
        Me.gpbIntegracao.Controls.Add(Me.lblListarGrupo2)
        Me.gpbIntegracao.Controls.Add(Me.lblListarGrupo1)
        Me.gpbIntegracao.Controls.Add(Me.lblCancelarVenda2)
        Me.gpbIntegracao.Controls.Add(Me.lblCancelarVenda1)
        Me.gpbIntegracao.Controls.Add(Me.lblConfirmarVenda2)
        Me.gpbIntegracao.Controls.Add(Me.lblConfirmarVenda1)
        Me.gpbIntegracao.Controls.Add(Me.lblCancelarReserva2)
        Me.gpbIntegracao.Controls.Add(Me.lblCancelarReserva1)
        Me.gpbIntegracao.Controls.Add(Me.lblIncluirReserva2)
        Me.gpbIntegracao.Controls.Add(Me.lblIncluirReserva1)
        Me.gpbIntegracao.Controls.Add(Me.lblConsultarEstoque2)
        Me.gpbIntegracao.Controls.Add(Me.Label2)
        Me.gpbIntegracao.Controls.Add(Me.lblNotaEntrada)
        Me.gpbIntegracao.Controls.Add(Me.lblConsultarEstoque1)
        Me.gpbIntegracao.Controls.Add(Me.lblPesquisarEstoque2)
        Me.gpbIntegracao.Controls.Add(Me.lblPesquisarEstoque1)
        Me.gpbIntegracao.Controls.Add(Me.lblObrigatorio)
        Me.gpbIntegracao.Location = New System.Drawing.Point(6, 5)
        Me.gpbIntegracao.Name = "gpbIntegracao"
        Me.gpbIntegracao.Size = New System.Drawing.Size(672, 374)
        Me.gpbIntegracao.TabIndex = 1
        Me.gpbIntegracao.TabStop = False
        Me.gpbIntegracao.Text = "Último Acesso"
        '
        'lblValidarEstoque2
        '
        Me.lblValidarEstoque2.AutoSize = True
        Me.lblValidarEstoque2.ForeColor = System.Drawing.Color.Red
        Me.lblValidarEstoque2.Location = New System.Drawing.Point(137, 246)
        Me.lblValidarEstoque2.Name = "lblValidarEstoque2"
        Me.lblValidarEstoque2.Size = New System.Drawing.Size(30, 13)
        Me.lblValidarEstoque2.TabIndex = 2
        Me.lblValidarEstoque2.Text = "NÃO"
        '
        'lblValidarEstoque1
        '
        Me.lblValidarEstoque1.AutoSize = True
        Me.lblValidarEstoque1.Location = New System.Drawing.Point(6, 246)
        Me.lblValidarEstoque1.Name = "lblValidarEstoque1"
        Me.lblValidarEstoque1.Size = New System.Drawing.Size(84, 13)
        Me.lblValidarEstoque1.TabIndex = 2
        Me.lblValidarEstoque1.Text = "Validar Estoque:"
        '
        'lblListarPeca2
        '
        Me.lblListarPeca2.AutoSize = True
        Me.lblListarPeca2.ForeColor = System.Drawing.Color.Red
        Me.lblListarPeca2.Location = New System.Drawing.Point(137, 222)
        Me.lblListarPeca2.Name = "lblListarPeca2"
        Me.lblListarPeca2.Size = New System.Drawing.Size(30, 13)
        Me.lblListarPeca2.TabIndex = 2
        Me.lblListarPeca2.Text = "NÃO"
        '
        'lblListarPeca1
        '
        Me.lblListarPeca1.AutoSize = True
        Me.lblListarPeca1.Location = New System.Drawing.Point(6, 222)
        Me.lblListarPeca1.Name = "lblListarPeca1"
        Me.lblListarPeca1.Size = New System.Drawing.Size(68, 13)
        Me.lblListarPeca1.TabIndex = 2
        Me.lblListarPeca1.Text = "Listar Peças:"
        '
        'lblListarGrupo2
        '
        Me.lblListarGrupo2.AutoSize = True
        Me.lblListarGrupo2.ForeColor = System.Drawing.Color.Red
        Me.lblListarGrupo2.Location = New System.Drawing.Point(137, 197)
        Me.lblListarGrupo2.Name = "lblListarGrupo2"
        Me.lblListarGrupo2.Size = New System.Drawing.Size(30, 13)
        Me.lblListarGrupo2.TabIndex = 2
        Me.lblListarGrupo2.Text = "NÃO"
        '
        'lblListarGrupo1
        '
        Me.lblListarGrupo1.AutoSize = True
        Me.lblListarGrupo1.Location = New System.Drawing.Point(6, 197)
        Me.lblListarGrupo1.Name = "lblListarGrupo1"
        Me.lblListarGrupo1.Size = New System.Drawing.Size(128, 13)
        Me.lblListarGrupo1.TabIndex = 2
        Me.lblListarGrupo1.Text = "Listar Grupos/Subgrupos:"
        '
        'lblCancelarVenda2
        '
        Me.lblCancelarVenda2.AutoSize = True
        Me.lblCancelarVenda2.ForeColor = System.Drawing.Color.Red
        Me.lblCancelarVenda2.Location = New System.Drawing.Point(137, 172)
        Me.lblCancelarVenda2.Name = "lblCancelarVenda2"
        Me.lblCancelarVenda2.Size = New System.Drawing.Size(30, 13)
        Me.lblCancelarVenda2.TabIndex = 2
        Me.lblCancelarVenda2.Text = "NÃO"
        '
        'lblCancelarVenda1
        '
        Me.lblCancelarVenda1.AutoSize = True
        Me.lblCancelarVenda1.Location = New System.Drawing.Point(6, 172)
        Me.lblCancelarVenda1.Name = "lblCancelarVenda1"
        Me.lblCancelarVenda1.Size = New System.Drawing.Size(99, 13)
        Me.lblCancelarVenda1.TabIndex = 2
        Me.lblCancelarVenda1.Text = "(*) Cancelar Venda:"
        '
        'lblConfirmarVenda2
        '
        Me.lblConfirmarVenda2.AutoSize = True
        Me.lblConfirmarVenda2.ForeColor = System.Drawing.Color.Red
        Me.lblConfirmarVenda2.Location = New System.Drawing.Point(137, 147)
        Me.lblConfirmarVenda2.Name = "lblConfirmarVenda2"
        Me.lblConfirmarVenda2.Size = New System.Drawing.Size(30, 13)
        Me.lblConfirmarVenda2.TabIndex = 2
        Me.lblConfirmarVenda2.Text = "NÃO"
        '
        'lblConfirmarVenda1
        '
        Me.lblConfirmarVenda1.AutoSize = True
        Me.lblConfirmarVenda1.Location = New System.Drawing.Point(6, 147)
        Me.lblConfirmarVenda1.Name = "lblConfirmarVenda1"
        Me.lblConfirmarVenda1.Size = New System.Drawing.Size(101, 13)
        Me.lblConfirmarVenda1.TabIndex = 2
        Me.lblConfirmarVenda1.Text = "(*) Confirmar Venda:"
        '
        'lblCancelarReserva2
        '
        Me.lblCancelarReserva2.AutoSize = True
        Me.lblCancelarReserva2.ForeColor = System.Drawing.Color.Red
        Me.lblCancelarReserva2.Location = New System.Drawing.Point(137, 122)
        Me.lblCancelarReserva2.Name = "lblCancelarReserva2"
        Me.lblCancelarReserva2.Size = New System.Drawing.Size(30, 13)
        Me.lblCancelarReserva2.TabIndex = 2
        Me.lblCancelarReserva2.Text = "NÃO"
        '
        'lblCancelarReserva1
        '
        Me.lblCancelarReserva1.AutoSize = True
        Me.lblCancelarReserva1.Location = New System.Drawing.Point(6, 122)
        Me.lblCancelarReserva1.Name = "lblCancelarReserva1"
        Me.lblCancelarReserva1.Size = New System.Drawing.Size(108, 13)
        Me.lblCancelarReserva1.TabIndex = 2
        Me.lblCancelarReserva1.Text = "(*) Cancelar Reserva:"
        '
        'lblIncluirReserva2
        '
        Me.lblIncluirReserva2.AutoSize = True
        Me.lblIncluirReserva2.ForeColor = System.Drawing.Color.Red
        Me.lblIncluirReserva2.Location = New System.Drawing.Point(137, 97)
        Me.lblIncluirReserva2.Name = "lblIncluirReserva2"
        Me.lblIncluirReserva2.Size = New System.Drawing.Size(30, 13)
        Me.lblIncluirReserva2.TabIndex = 2
        Me.lblIncluirReserva2.Text = "NÃO"
        '
        'lblIncluirReserva1
        '
        Me.lblIncluirReserva1.AutoSize = True
        Me.lblIncluirReserva1.Location = New System.Drawing.Point(6, 97)
        Me.lblIncluirReserva1.Name = "lblIncluirReserva1"
        Me.lblIncluirReserva1.Size = New System.Drawing.Size(94, 13)
        Me.lblIncluirReserva1.TabIndex = 2
        Me.lblIncluirReserva1.Text = "(*) Incluir Reserva:"
        '
        'lblConsultarEstoque2
        '
        Me.lblConsultarEstoque2.AutoSize = True
        Me.lblConsultarEstoque2.ForeColor = System.Drawing.Color.Red
        Me.lblConsultarEstoque2.Location = New System.Drawing.Point(137, 71)
        Me.lblConsultarEstoque2.Name = "lblConsultarEstoque2"
        Me.lblConsultarEstoque2.Size = New System.Drawing.Size(30, 13)
        Me.lblConsultarEstoque2.TabIndex = 2
        Me.lblConsultarEstoque2.Text = "NÃO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(*) NFe Entrada:"
        '
        'lblNotaEntrada
        '
        Me.lblNotaEntrada.AutoSize = True
        Me.lblNotaEntrada.ForeColor = System.Drawing.Color.Red
        Me.lblNotaEntrada.Location = New System.Drawing.Point(137, 22)
        Me.lblNotaEntrada.Name = "lblNotaEntrada"
        Me.lblNotaEntrada.Size = New System.Drawing.Size(30, 13)
        Me.lblNotaEntrada.TabIndex = 2
        Me.lblNotaEntrada.Text = "NÃO"
        '
        'lblConsultarEstoque1
        '
        Me.lblConsultarEstoque1.AutoSize = True
        Me.lblConsultarEstoque1.Location = New System.Drawing.Point(6, 71)
        Me.lblConsultarEstoque1.Name = "lblConsultarEstoque1"
        Me.lblConsultarEstoque1.Size = New System.Drawing.Size(109, 13)
        Me.lblConsultarEstoque1.TabIndex = 2
        Me.lblConsultarEstoque1.Text = "(*) Consultar Estoque:"
        '
        'lblPesquisarEstoque2
        '
        Me.lblPesquisarEstoque2.AutoSize = True
        Me.lblPesquisarEstoque2.ForeColor = System.Drawing.Color.Red
        Me.lblPesquisarEstoque2.Location = New System.Drawing.Point(137, 46)
        Me.lblPesquisarEstoque2.Name = "lblPesquisarEstoque2"
        Me.lblPesquisarEstoque2.Size = New System.Drawing.Size(30, 13)
        Me.lblPesquisarEstoque2.TabIndex = 2
        Me.lblPesquisarEstoque2.Text = "NÃO"
        '
        'lblPesquisarEstoque1
        '
        Me.lblPesquisarEstoque1.AutoSize = True
        Me.lblPesquisarEstoque1.Location = New System.Drawing.Point(6, 46)
        Me.lblPesquisarEstoque1.Name = "lblPesquisarEstoque1"
        Me.lblPesquisarEstoque1.Size = New System.Drawing.Size(111, 13)
        Me.lblPesquisarEstoque1.TabIndex = 2
        Me.lblPesquisarEstoque1.Text = "(*) Pesquisar Estoque:"
        '
        'lblObrigatorio
        '
        Me.lblObrigatorio.AutoSize = True
        Me.lblObrigatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.lblObrigatorio.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblObrigatorio.Location = New System.Drawing.Point(6, 271)
        Me.lblObrigatorio.Name = "lblObrigatorio"
        Me.lblObrigatorio.Size = New System.Drawing.Size(120, 13)
        Me.lblObrigatorio.TabIndex = 1
        Me.lblObrigatorio.Text = "(*) Métodos Obrigatórios"
        '
        'pgPermissoes
        '
        Me.pgPermissoes.BackColor = System.Drawing.SystemColors.Control
        Me.pgPermissoes.Controls.Add(Me.btnDetalhesLiberacao)
        Me.pgPermissoes.Controls.Add(Me.btnExcluirLiberacao)
        Me.pgPermissoes.Controls.Add(Me.dtgLiberacoes)
        Me.pgPermissoes.Location = New System.Drawing.Point(4, 22)
        Me.pgPermissoes.Name = "pgPermissoes"
        Me.pgPermissoes.Padding = New System.Windows.Forms.Padding(3)
        Me.pgPermissoes.Size = New System.Drawing.Size(684, 385)
        Me.pgPermissoes.TabIndex = 1
        Me.pgPermissoes.Text = "Liberações Manuais"
        '
        'btnDetalhesLiberacao
        '
        Me.btnDetalhesLiberacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetalhesLiberacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetalhesLiberacao.Location = New System.Drawing.Point(515, 337)
        Me.btnDetalhesLiberacao.Name = "btnDetalhesLiberacao"
        Me.btnDetalhesLiberacao.Size = New System.Drawing.Size(75, 23)
        Me.btnDetalhesLiberacao.TabIndex = 1
        Me.btnDetalhesLiberacao.Text = "Detalhes"
        Me.btnDetalhesLiberacao.UseVisualStyleBackColor = True
        '
        'btnExcluirLiberacao
        '
        Me.btnExcluirLiberacao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExcluirLiberacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcluirLiberacao.Location = New System.Drawing.Point(596, 337)
        Me.btnExcluirLiberacao.Name = "btnExcluirLiberacao"
        Me.btnExcluirLiberacao.Size = New System.Drawing.Size(75, 23)
        Me.btnExcluirLiberacao.TabIndex = 1
        Me.btnExcluirLiberacao.Text = "Excluir"
        Me.btnExcluirLiberacao.UseVisualStyleBackColor = True
        '
        'dtgLiberacoes
        '
        Me.dtgLiberacoes.AllowUserToAddRows = False
        Me.dtgLiberacoes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgLiberacoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgLiberacoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selecao, Me.txtObjetoLiberacao, Me.tipoPermissao, Me.dthVencimento, Me.tpSituacao, Me.matOperador, Me.notaPlaca, Me.nomePeca})
        Me.dtgLiberacoes.Location = New System.Drawing.Point(5, 6)
        Me.dtgLiberacoes.Name = "dtgLiberacoes"
        Me.dtgLiberacoes.Size = New System.Drawing.Size(666, 325)
        Me.dtgLiberacoes.TabIndex = 0
        '
        'selecao
        '
        Me.selecao.HeaderText = ""
        Me.selecao.Name = "selecao"
        Me.selecao.Width = 30
        '
        'txtObjetoLiberacao
        '
        Me.txtObjetoLiberacao.DataPropertyName = "txtObjetoLiberacao"
        Me.txtObjetoLiberacao.HeaderText = "Objeto Liberação"
        Me.txtObjetoLiberacao.Name = "txtObjetoLiberacao"
        Me.txtObjetoLiberacao.Width = 120
        '
        'tipoPermissao
        '
        Me.tipoPermissao.DataPropertyName = "tipoPermissao"
        Me.tipoPermissao.HeaderText = "Tipo Liberação"
        Me.tipoPermissao.Name = "tipoPermissao"
        Me.tipoPermissao.Width = 120
        '
        'dthVencimento
        '
        Me.dthVencimento.DataPropertyName = "dthVencimento"
        Me.dthVencimento.HeaderText = "Data Vencimento"
        Me.dthVencimento.Name = "dthVencimento"
        Me.dthVencimento.Width = 120
        '
        'tpSituacao
        '
        Me.tpSituacao.HeaderText = "Situação"
        Me.tpSituacao.Name = "tpSituacao"
        Me.tpSituacao.Width = 70
        '
        'matOperador
        '
        Me.matOperador.DataPropertyName = "ctrUsuarioAtu"
        Me.matOperador.HeaderText = "Operador"
        Me.matOperador.Name = "matOperador"
        '
        'notaPlaca
        '
        Me.notaPlaca.DataPropertyName = "txtPlaca"
        Me.notaPlaca.HeaderText = "Nota/Placa"
        Me.notaPlaca.Name = "notaPlaca"
        '
        'nomePeca
        '
        Me.nomePeca.HeaderText = "Peça"
        Me.nomePeca.Name = "nomePeca"
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Largo
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(389, 330)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.BotoesDaDireita
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 7
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "tipoPatio"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Tipo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "logradouro"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Logradouro"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "nomeMunicipio"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Município"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "descricao"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Descrição"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'FrmCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 365)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.MinimumSize = New System.Drawing.Size(655, 404)
        Me.Name = "FrmCredenciado"
        Me.Text = "Editar Credenciado"
        Me.pnlRadioPortal.ResumeLayout(False)
        Me.pnlRadioPortal.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tpCredenciado.ResumeLayout(False)
        Me.tpCredenciado.PerformLayout()
        Me.pnlRadioNfe.ResumeLayout(False)
        Me.pnlRadioNfe.PerformLayout()
        Me.pnlRadioRT.ResumeLayout(False)
        Me.pnlRadioRT.PerformLayout()
        Me.pnlLabelNfe.ResumeLayout(False)
        Me.pnlLabelNfe.PerformLayout()
        Me.pnlLabelRT.ResumeLayout(False)
        Me.pnlLabelRT.PerformLayout()
        Me.pnlLabelPortal.ResumeLayout(False)
        Me.pnlLabelPortal.PerformLayout()
        Me.tpPatios.ResumeLayout(False)
        CType(Me.dtgPatios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgIndicadores.ResumeLayout(False)
        Me.gpbIntegracao.ResumeLayout(False)
        Me.gpbIntegracao.PerformLayout()
        Me.pgPermissoes.ResumeLayout(False)
        CType(Me.dtgLiberacoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCodCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblIntegracao As System.Windows.Forms.Label
    Friend WithEvents rbSim As System.Windows.Forms.RadioButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents rbAndamento As System.Windows.Forms.RadioButton
    Friend WithEvents pnlRadioNfe As System.Windows.Forms.Panel
    Friend WithEvents pnlLabelNfe As System.Windows.Forms.Panel
    Friend WithEvents lblIntegrado As System.Windows.Forms.Label
    Friend WithEvents pnlLabelRT As System.Windows.Forms.Panel
    Friend WithEvents lblRT As System.Windows.Forms.Label
    Friend WithEvents pnlRadioRT As System.Windows.Forms.Panel
    Friend WithEvents rbRtSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbRtNao As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDataBloqueio As System.Windows.Forms.Label
    Friend WithEvents txtDataBloqueio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtExigePlaca As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents lblExigePlaca As System.Windows.Forms.Label
    Friend WithEvents txtExigeCertidao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbBloqueado As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents pgIndicadores As System.Windows.Forms.TabPage
    Friend WithEvents gpbIntegracao As System.Windows.Forms.GroupBox
    Friend WithEvents lblValidarEstoque2 As System.Windows.Forms.Label
    Friend WithEvents lblValidarEstoque1 As System.Windows.Forms.Label
    Friend WithEvents lblListarPeca2 As System.Windows.Forms.Label
    Friend WithEvents lblListarPeca1 As System.Windows.Forms.Label
    Friend WithEvents lblListarGrupo2 As System.Windows.Forms.Label
    Friend WithEvents lblListarGrupo1 As System.Windows.Forms.Label
    Friend WithEvents lblCancelarVenda2 As System.Windows.Forms.Label
    Friend WithEvents lblCancelarVenda1 As System.Windows.Forms.Label
    Friend WithEvents lblConfirmarVenda2 As System.Windows.Forms.Label
    Friend WithEvents lblConfirmarVenda1 As System.Windows.Forms.Label
    Friend WithEvents lblCancelarReserva2 As System.Windows.Forms.Label
    Friend WithEvents lblCancelarReserva1 As System.Windows.Forms.Label
    Friend WithEvents lblIncluirReserva2 As System.Windows.Forms.Label
    Friend WithEvents lblIncluirReserva1 As System.Windows.Forms.Label
    Friend WithEvents lblConsultarEstoque2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNotaEntrada As System.Windows.Forms.Label
    Friend WithEvents lblConsultarEstoque1 As System.Windows.Forms.Label
    Friend WithEvents lblPesquisarEstoque2 As System.Windows.Forms.Label
    Friend WithEvents lblPesquisarEstoque1 As System.Windows.Forms.Label
    Friend WithEvents lblObrigatorio As System.Windows.Forms.Label
    Friend WithEvents pgPermissoes As System.Windows.Forms.TabPage
    Friend WithEvents dtgLiberacoes As System.Windows.Forms.DataGridView
    Friend WithEvents btnDetalhesLiberacao As System.Windows.Forms.Button
    Friend WithEvents btnExcluirLiberacao As System.Windows.Forms.Button
    Friend WithEvents selecao As DataGridViewCheckBoxColumn
    Friend WithEvents txtObjetoLiberacao As DataGridViewTextBoxColumn
    Friend WithEvents tipoPermissao As DataGridViewTextBoxColumn
    Friend WithEvents dthVencimento As DataGridViewTextBoxColumn
    Friend WithEvents tpSituacao As DataGridViewTextBoxColumn
    Friend WithEvents matOperador As DataGridViewTextBoxColumn
    Friend WithEvents notaPlaca As DataGridViewTextBoxColumn
    Friend WithEvents nomePeca As DataGridViewTextBoxColumn
    Friend WithEvents pnlRadioPortal As System.Windows.Forms.Panel
    Friend WithEvents rbPortalSim As System.Windows.Forms.RadioButton
    Friend WithEvents rbPortalNao As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlLabelPortal As System.Windows.Forms.Panel
    Friend WithEvents lblBloquearPortal As System.Windows.Forms.Label
    Friend WithEvents tpCredenciado As System.Windows.Forms.TabPage
    Friend WithEvents tpPatios As System.Windows.Forms.TabPage
    Friend WithEvents dtgPatios As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
End Class
