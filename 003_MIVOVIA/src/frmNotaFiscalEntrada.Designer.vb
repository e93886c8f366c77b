<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotaFiscalEntrada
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotaFiscalEntrada))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCredenciadoCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.txtCredenciadoNomeRazaoSocial = New NorteNix.Controls.Gerais.prMask
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnRemetenteLimpar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemetenteEditar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemetenteNovo = New NorteNix.Controls.Gerais.prButton
        Me.txtRemetenteCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.txtRemetenteNomeRazaoSocial = New NorteNix.Controls.Gerais.prCombo
        Me.gbTpDocumento = New System.Windows.Forms.GroupBox
        Me.rbTpDocumento_CPF = New System.Windows.Forms.RadioButton
        Me.rbTpDocumento_CNPJ = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtNotaCodigo = New NorteNix.Controls.Gerais.prMask
        Me.cbTipoNota = New NorteNix.Controls.Gerais.prCombo
        Me.txtAdicionaisObservacoes = New NorteNix.Controls.Gerais.prMask
        Me.txtNotaDataEmissao = New NorteNix.Controls.Gerais.prDataHora
        Me.txtNotaSerie = New NorteNix.Controls.Gerais.prMask
        Me.txtNotaCFOP = New NorteNix.Controls.Gerais.prMask
        Me.txtNotaNumero = New NorteNix.Controls.Gerais.prMask
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtAdicionaisTelefone = New NorteNix.Controls.Gerais.prMask
        Me.txtAdicionaisEmail = New NorteNix.Controls.Gerais.prMask
        Me.txtAdicionaisRemetente = New NorteNix.Controls.Gerais.prMask
        Me.btListarPecas = New NorteNix.Controls.Gerais.prButton
        Me.pnCredenciado = New System.Windows.Forms.Panel
        Me.pnFiltros = New System.Windows.Forms.Panel
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.btnRelacionarItens = New NorteNix.Controls.Gerais.prButton
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbTpDocumento.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnCredenciado.SuspendLayout()
        Me.pnFiltros.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.btnRelacionarItens)
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Controls.Add(Me.btListarPecas)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 502)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.pnFiltros)
        Me.pnlForm.Controls.Add(Me.pnCredenciado)
        Me.pnlForm.Size = New System.Drawing.Size(535, 441)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCredenciadoCPFCNPJ)
        Me.GroupBox1.Controls.Add(Me.txtCredenciadoNomeRazaoSocial)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dados credenciado"
        '
        'txtCredenciadoCPFCNPJ
        '
        Me.txtCredenciadoCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciadoCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCredenciadoCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciadoCPFCNPJ.LabelText = "Documento:"
        Me.txtCredenciadoCPFCNPJ.LeftControl = 70
        Me.txtCredenciadoCPFCNPJ.Location = New System.Drawing.Point(8, 20)
        Me.txtCredenciadoCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCredenciadoCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciadoCPFCNPJ.Name = "txtCredenciadoCPFCNPJ"
        Me.txtCredenciadoCPFCNPJ.NoBorderReadOnly = True
        Me.txtCredenciadoCPFCNPJ.ReadOnly = False
        Me.txtCredenciadoCPFCNPJ.SelTextNoFoco = False
        Me.txtCredenciadoCPFCNPJ.Size = New System.Drawing.Size(371, 20)
        Me.txtCredenciadoCPFCNPJ.TabIndex = 0
        Me.txtCredenciadoCPFCNPJ.TabStop = False
        Me.txtCredenciadoCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciadoCPFCNPJ.TextMask = "   .   .   -"
        Me.txtCredenciadoCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.txtCredenciadoCPFCNPJ.ToolTipText = ""
        '
        'txtCredenciadoNomeRazaoSocial
        '
        Me.txtCredenciadoNomeRazaoSocial.AcceptsReturn = False
        Me.txtCredenciadoNomeRazaoSocial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciadoNomeRazaoSocial.CaracteresAceitos = ""
        Me.txtCredenciadoNomeRazaoSocial.CaracteresNaoAceitos = ""
        Me.txtCredenciadoNomeRazaoSocial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCredenciadoNomeRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciadoNomeRazaoSocial.LabelText = "Nome/Razão Social:"
        Me.txtCredenciadoNomeRazaoSocial.LeftControl = 115
        Me.txtCredenciadoNomeRazaoSocial.Location = New System.Drawing.Point(8, 45)
        Me.txtCredenciadoNomeRazaoSocial.Mask = ""
        Me.txtCredenciadoNomeRazaoSocial.MaxLength = 0
        Me.txtCredenciadoNomeRazaoSocial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciadoNomeRazaoSocial.Multiline = False
        Me.txtCredenciadoNomeRazaoSocial.Name = "txtCredenciadoNomeRazaoSocial"
        Me.txtCredenciadoNomeRazaoSocial.NoBorderReadOnly = True
        Me.txtCredenciadoNomeRazaoSocial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciadoNomeRazaoSocial.ReadOnly = False
        Me.txtCredenciadoNomeRazaoSocial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciadoNomeRazaoSocial.SelTextNoFoco = False
        Me.txtCredenciadoNomeRazaoSocial.Size = New System.Drawing.Size(372, 20)
        Me.txtCredenciadoNomeRazaoSocial.SomenteMaiusculas = True
        Me.txtCredenciadoNomeRazaoSocial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtCredenciadoNomeRazaoSocial.TabIndex = 1
        Me.txtCredenciadoNomeRazaoSocial.TabStop = False
        Me.txtCredenciadoNomeRazaoSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciadoNomeRazaoSocial.TextMask = ""
        Me.txtCredenciadoNomeRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtCredenciadoNomeRazaoSocial.ToolTipText = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRemetenteLimpar)
        Me.GroupBox2.Controls.Add(Me.btnRemetenteEditar)
        Me.GroupBox2.Controls.Add(Me.btnRemetenteNovo)
        Me.GroupBox2.Controls.Add(Me.txtRemetenteCPFCNPJ)
        Me.GroupBox2.Controls.Add(Me.txtRemetenteNomeRazaoSocial)
        Me.GroupBox2.Controls.Add(Me.gbTpDocumento)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(512, 84)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados fornecedor"
        '
        'btnRemetenteLimpar
        '
        Me.btnRemetenteLimpar.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnRemetenteLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemetenteLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemetenteLimpar.Image = CType(resources.GetObject("btnRemetenteLimpar.Image"), System.Drawing.Image)
        Me.btnRemetenteLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteLimpar.Location = New System.Drawing.Point(313, 22)
        Me.btnRemetenteLimpar.LockFormOnClick = False
        Me.btnRemetenteLimpar.Name = "btnRemetenteLimpar"
        Me.btnRemetenteLimpar.Size = New System.Drawing.Size(24, 23)
        Me.btnRemetenteLimpar.TabIndex = 6
        Me.btnRemetenteLimpar.TabStop = False
        Me.btnRemetenteLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteLimpar.ToolTipText = "Limpar"
        '
        'btnRemetenteEditar
        '
        Me.btnRemetenteEditar.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnRemetenteEditar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemetenteEditar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemetenteEditar.Image = CType(resources.GetObject("btnRemetenteEditar.Image"), System.Drawing.Image)
        Me.btnRemetenteEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteEditar.Location = New System.Drawing.Point(289, 22)
        Me.btnRemetenteEditar.LockFormOnClick = False
        Me.btnRemetenteEditar.Name = "btnRemetenteEditar"
        Me.btnRemetenteEditar.Size = New System.Drawing.Size(24, 23)
        Me.btnRemetenteEditar.TabIndex = 5
        Me.btnRemetenteEditar.TabStop = False
        Me.btnRemetenteEditar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteEditar.ToolTipText = "Editar"
        '
        'btnRemetenteNovo
        '
        Me.btnRemetenteNovo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnRemetenteNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemetenteNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemetenteNovo.Image = CType(resources.GetObject("btnRemetenteNovo.Image"), System.Drawing.Image)
        Me.btnRemetenteNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteNovo.Location = New System.Drawing.Point(265, 22)
        Me.btnRemetenteNovo.LockFormOnClick = False
        Me.btnRemetenteNovo.Name = "btnRemetenteNovo"
        Me.btnRemetenteNovo.Size = New System.Drawing.Size(24, 23)
        Me.btnRemetenteNovo.TabIndex = 4
        Me.btnRemetenteNovo.TabStop = False
        Me.btnRemetenteNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemetenteNovo.ToolTipText = "Novo"
        '
        'txtRemetenteCPFCNPJ
        '
        Me.txtRemetenteCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRemetenteCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRemetenteCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemetenteCPFCNPJ.LabelText = ""
        Me.txtRemetenteCPFCNPJ.LeftControl = 0
        Me.txtRemetenteCPFCNPJ.Location = New System.Drawing.Point(132, 24)
        Me.txtRemetenteCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRemetenteCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRemetenteCPFCNPJ.Name = "txtRemetenteCPFCNPJ"
        Me.txtRemetenteCPFCNPJ.NoBorderReadOnly = False
        Me.txtRemetenteCPFCNPJ.ReadOnly = False
        Me.txtRemetenteCPFCNPJ.SelTextNoFoco = False
        Me.txtRemetenteCPFCNPJ.Size = New System.Drawing.Size(110, 20)
        Me.txtRemetenteCPFCNPJ.TabIndex = 2
        Me.txtRemetenteCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemetenteCPFCNPJ.TextMask = "   .   .   -"
        Me.txtRemetenteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtRemetenteCPFCNPJ.ToolTipText = ""
        '
        'txtRemetenteNomeRazaoSocial
        '
        Me.txtRemetenteNomeRazaoSocial.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.txtRemetenteNomeRazaoSocial.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.txtRemetenteNomeRazaoSocial.ColDelim = ";"
        Me.txtRemetenteNomeRazaoSocial.DisplayMember = "nomePessoa"
        Me.txtRemetenteNomeRazaoSocial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtRemetenteNomeRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRemetenteNomeRazaoSocial.LabelText = "Nome/Razão Social:"
        Me.txtRemetenteNomeRazaoSocial.LeftControl = 125
        Me.txtRemetenteNomeRazaoSocial.Location = New System.Drawing.Point(6, 56)
        Me.txtRemetenteNomeRazaoSocial.MaxLength = 0
        Me.txtRemetenteNomeRazaoSocial.Name = "txtRemetenteNomeRazaoSocial"
        Me.txtRemetenteNomeRazaoSocial.NomeChaveHistorico = ""
        Me.txtRemetenteNomeRazaoSocial.ReadOnly = False
        Me.txtRemetenteNomeRazaoSocial.Size = New System.Drawing.Size(427, 21)
        Me.txtRemetenteNomeRazaoSocial.SomenteMaiusculas = False
        Me.txtRemetenteNomeRazaoSocial.Sorted = False
        Me.txtRemetenteNomeRazaoSocial.TabIndex = 3
        Me.txtRemetenteNomeRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtRemetenteNomeRazaoSocial.ToolTipText = ""
        Me.txtRemetenteNomeRazaoSocial.UsarHistorico = False
        Me.txtRemetenteNomeRazaoSocial.ValueCol = 0
        Me.txtRemetenteNomeRazaoSocial.ValueMember = "nroIntPessoa"
        '
        'gbTpDocumento
        '
        Me.gbTpDocumento.Controls.Add(Me.rbTpDocumento_CPF)
        Me.gbTpDocumento.Controls.Add(Me.rbTpDocumento_CNPJ)
        Me.gbTpDocumento.Location = New System.Drawing.Point(6, 13)
        Me.gbTpDocumento.Name = "gbTpDocumento"
        Me.gbTpDocumento.Size = New System.Drawing.Size(123, 37)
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
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNotaCodigo)
        Me.GroupBox3.Controls.Add(Me.cbTipoNota)
        Me.GroupBox3.Controls.Add(Me.txtAdicionaisObservacoes)
        Me.GroupBox3.Controls.Add(Me.txtNotaDataEmissao)
        Me.GroupBox3.Controls.Add(Me.txtNotaSerie)
        Me.GroupBox3.Controls.Add(Me.txtNotaCFOP)
        Me.GroupBox3.Controls.Add(Me.txtNotaNumero)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(512, 152)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dados nota"
        '
        'txtNotaCodigo
        '
        Me.txtNotaCodigo.AcceptsReturn = False
        Me.txtNotaCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaCodigo.CaracteresAceitos = ""
        Me.txtNotaCodigo.CaracteresNaoAceitos = ""
        Me.txtNotaCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCodigo.LabelText = "Código:"
        Me.txtNotaCodigo.LeftControl = 60
        Me.txtNotaCodigo.Location = New System.Drawing.Point(229, 18)
        Me.txtNotaCodigo.Mask = ""
        Me.txtNotaCodigo.MaxLength = 5
        Me.txtNotaCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaCodigo.Multiline = False
        Me.txtNotaCodigo.Name = "txtNotaCodigo"
        Me.txtNotaCodigo.NoBorderReadOnly = False
        Me.txtNotaCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaCodigo.ReadOnly = False
        Me.txtNotaCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaCodigo.SelTextNoFoco = False
        Me.txtNotaCodigo.Size = New System.Drawing.Size(134, 20)
        Me.txtNotaCodigo.SomenteMaiusculas = True
        Me.txtNotaCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaCodigo.TabIndex = 1
        Me.txtNotaCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCodigo.TextMask = ""
        Me.txtNotaCodigo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.txtNotaCodigo.ToolTipText = ""
        '
        'cbTipoNota
        '
        Me.cbTipoNota.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbTipoNota.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbTipoNota.ColDelim = ";"
        Me.cbTipoNota.DisplayMember = ""
        Me.cbTipoNota.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoNota.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbTipoNota.LabelText = "Tipo nota fiscal:"
        Me.cbTipoNota.LeftControl = 87
        Me.cbTipoNota.Location = New System.Drawing.Point(7, 18)
        Me.cbTipoNota.MaxLength = 0
        Me.cbTipoNota.Name = "cbTipoNota"
        Me.cbTipoNota.NomeChaveHistorico = ""
        Me.cbTipoNota.ReadOnly = False
        Me.cbTipoNota.Size = New System.Drawing.Size(187, 21)
        Me.cbTipoNota.SomenteMaiusculas = False
        Me.cbTipoNota.Sorted = False
        Me.cbTipoNota.TabIndex = 0
        Me.cbTipoNota.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.cbTipoNota.ToolTipText = ""
        Me.cbTipoNota.UsarHistorico = False
        Me.cbTipoNota.ValueCol = 0
        Me.cbTipoNota.ValueMember = ""
        '
        'txtAdicionaisObservacoes
        '
        Me.txtAdicionaisObservacoes.AcceptsReturn = False
        Me.txtAdicionaisObservacoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAdicionaisObservacoes.CaracteresAceitos = ""
        Me.txtAdicionaisObservacoes.CaracteresNaoAceitos = ""
        Me.txtAdicionaisObservacoes.CausesValidation = False
        Me.txtAdicionaisObservacoes.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAdicionaisObservacoes.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisObservacoes.LabelText = "Observações:"
        Me.txtAdicionaisObservacoes.LeftControl = 80
        Me.txtAdicionaisObservacoes.Location = New System.Drawing.Point(6, 97)
        Me.txtAdicionaisObservacoes.Mask = ""
        Me.txtAdicionaisObservacoes.MaxLength = 4000
        Me.txtAdicionaisObservacoes.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAdicionaisObservacoes.Multiline = True
        Me.txtAdicionaisObservacoes.Name = "txtAdicionaisObservacoes"
        Me.txtAdicionaisObservacoes.NoBorderReadOnly = False
        Me.txtAdicionaisObservacoes.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAdicionaisObservacoes.ReadOnly = False
        Me.txtAdicionaisObservacoes.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAdicionaisObservacoes.SelTextNoFoco = False
        Me.txtAdicionaisObservacoes.Size = New System.Drawing.Size(475, 50)
        Me.txtAdicionaisObservacoes.SomenteMaiusculas = True
        Me.txtAdicionaisObservacoes.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtAdicionaisObservacoes.TabIndex = 6
        Me.txtAdicionaisObservacoes.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisObservacoes.TextMask = ""
        Me.txtAdicionaisObservacoes.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtAdicionaisObservacoes.ToolTipText = ""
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
        Me.txtNotaDataEmissao.LabelText = "Data emissão:"
        Me.txtNotaDataEmissao.LeftControl = 80
        Me.txtNotaDataEmissao.Location = New System.Drawing.Point(7, 71)
        Me.txtNotaDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaDataEmissao.Name = "txtNotaDataEmissao"
        Me.txtNotaDataEmissao.NoBorderReadOnly = False
        Me.txtNotaDataEmissao.Obrigatorio = False
        Me.txtNotaDataEmissao.ReadOnly = False
        Me.txtNotaDataEmissao.SelTextNoFoco = False
        Me.txtNotaDataEmissao.Size = New System.Drawing.Size(187, 20)
        Me.txtNotaDataEmissao.TabIndex = 4
        Me.txtNotaDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaDataEmissao.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.prData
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
        Me.txtNotaSerie.LeftControl = 60
        Me.txtNotaSerie.Location = New System.Drawing.Point(229, 45)
        Me.txtNotaSerie.Mask = ""
        Me.txtNotaSerie.MaxLength = 3
        Me.txtNotaSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaSerie.Multiline = False
        Me.txtNotaSerie.Name = "txtNotaSerie"
        Me.txtNotaSerie.NoBorderReadOnly = False
        Me.txtNotaSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaSerie.ReadOnly = False
        Me.txtNotaSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaSerie.SelTextNoFoco = False
        Me.txtNotaSerie.Size = New System.Drawing.Size(134, 20)
        Me.txtNotaSerie.SomenteMaiusculas = True
        Me.txtNotaSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaSerie.TabIndex = 3
        Me.txtNotaSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaSerie.TextMask = ""
        Me.txtNotaSerie.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro_Positivo
        Me.txtNotaSerie.ToolTipText = ""
        '
        'txtNotaCFOP
        '
        Me.txtNotaCFOP.AcceptsReturn = False
        Me.txtNotaCFOP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNotaCFOP.CaracteresAceitos = ""
        Me.txtNotaCFOP.CaracteresNaoAceitos = ""
        Me.txtNotaCFOP.CausesValidation = False
        Me.txtNotaCFOP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNotaCFOP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.LabelText = "CFOP:"
        Me.txtNotaCFOP.LeftControl = 60
        Me.txtNotaCFOP.Location = New System.Drawing.Point(229, 71)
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
        Me.txtNotaCFOP.Size = New System.Drawing.Size(134, 20)
        Me.txtNotaCFOP.SomenteMaiusculas = True
        Me.txtNotaCFOP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaCFOP.TabIndex = 5
        Me.txtNotaCFOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaCFOP.TextMask = ""
        Me.txtNotaCFOP.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNotaCFOP.ToolTipText = ""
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
        Me.txtNotaNumero.LeftControl = 80
        Me.txtNotaNumero.Location = New System.Drawing.Point(7, 45)
        Me.txtNotaNumero.Mask = ""
        Me.txtNotaNumero.MaxLength = 17
        Me.txtNotaNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNotaNumero.Multiline = False
        Me.txtNotaNumero.Name = "txtNotaNumero"
        Me.txtNotaNumero.NoBorderReadOnly = False
        Me.txtNotaNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNotaNumero.ReadOnly = False
        Me.txtNotaNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNotaNumero.SelTextNoFoco = False
        Me.txtNotaNumero.Size = New System.Drawing.Size(164, 20)
        Me.txtNotaNumero.SomenteMaiusculas = True
        Me.txtNotaNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtNotaNumero.TabIndex = 2
        Me.txtNotaNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNotaNumero.TextMask = ""
        Me.txtNotaNumero.Tipo = NorteNix.Controls.TipoDigitacao.Inteiro
        Me.txtNotaNumero.ToolTipText = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtAdicionaisTelefone)
        Me.GroupBox4.Controls.Add(Me.txtAdicionaisEmail)
        Me.GroupBox4.Controls.Add(Me.txtAdicionaisRemetente)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 255)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(512, 102)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Dados remetente nota "
        '
        'txtAdicionaisTelefone
        '
        Me.txtAdicionaisTelefone.AcceptsReturn = False
        Me.txtAdicionaisTelefone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAdicionaisTelefone.CaracteresAceitos = ""
        Me.txtAdicionaisTelefone.CaracteresNaoAceitos = ""
        Me.txtAdicionaisTelefone.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAdicionaisTelefone.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisTelefone.LabelText = "Telefone:"
        Me.txtAdicionaisTelefone.LeftControl = 80
        Me.txtAdicionaisTelefone.Location = New System.Drawing.Point(6, 49)
        Me.txtAdicionaisTelefone.Mask = "(00) 0000-0000"
        Me.txtAdicionaisTelefone.MaxLength = 15
        Me.txtAdicionaisTelefone.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAdicionaisTelefone.Multiline = False
        Me.txtAdicionaisTelefone.Name = "txtAdicionaisTelefone"
        Me.txtAdicionaisTelefone.NoBorderReadOnly = True
        Me.txtAdicionaisTelefone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAdicionaisTelefone.ReadOnly = False
        Me.txtAdicionaisTelefone.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAdicionaisTelefone.SelTextNoFoco = True
        Me.txtAdicionaisTelefone.Size = New System.Drawing.Size(203, 20)
        Me.txtAdicionaisTelefone.SomenteMaiusculas = True
        Me.txtAdicionaisTelefone.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtAdicionaisTelefone.TabIndex = 15
        Me.txtAdicionaisTelefone.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisTelefone.TextMask = "(  )     -"
        Me.txtAdicionaisTelefone.Tipo = NorteNix.Controls.TipoDigitacao.Telefone
        Me.txtAdicionaisTelefone.ToolTipText = ""
        '
        'txtAdicionaisEmail
        '
        Me.txtAdicionaisEmail.AcceptsReturn = False
        Me.txtAdicionaisEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAdicionaisEmail.CaracteresAceitos = ""
        Me.txtAdicionaisEmail.CaracteresNaoAceitos = ""
        Me.txtAdicionaisEmail.CausesValidation = False
        Me.txtAdicionaisEmail.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAdicionaisEmail.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisEmail.LabelText = "E-mail:"
        Me.txtAdicionaisEmail.LeftControl = 80
        Me.txtAdicionaisEmail.Location = New System.Drawing.Point(6, 75)
        Me.txtAdicionaisEmail.Mask = ""
        Me.txtAdicionaisEmail.MaxLength = 100
        Me.txtAdicionaisEmail.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAdicionaisEmail.Multiline = False
        Me.txtAdicionaisEmail.Name = "txtAdicionaisEmail"
        Me.txtAdicionaisEmail.NoBorderReadOnly = False
        Me.txtAdicionaisEmail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAdicionaisEmail.ReadOnly = False
        Me.txtAdicionaisEmail.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAdicionaisEmail.SelTextNoFoco = False
        Me.txtAdicionaisEmail.Size = New System.Drawing.Size(324, 20)
        Me.txtAdicionaisEmail.SomenteMaiusculas = True
        Me.txtAdicionaisEmail.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtAdicionaisEmail.TabIndex = 17
        Me.txtAdicionaisEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisEmail.TextMask = ""
        Me.txtAdicionaisEmail.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtAdicionaisEmail.ToolTipText = ""
        '
        'txtAdicionaisRemetente
        '
        Me.txtAdicionaisRemetente.AcceptsReturn = False
        Me.txtAdicionaisRemetente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAdicionaisRemetente.CaracteresAceitos = ""
        Me.txtAdicionaisRemetente.CaracteresNaoAceitos = ""
        Me.txtAdicionaisRemetente.CausesValidation = False
        Me.txtAdicionaisRemetente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAdicionaisRemetente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisRemetente.LabelText = "Remetente:"
        Me.txtAdicionaisRemetente.LeftControl = 80
        Me.txtAdicionaisRemetente.Location = New System.Drawing.Point(6, 23)
        Me.txtAdicionaisRemetente.Mask = ""
        Me.txtAdicionaisRemetente.MaxLength = 100
        Me.txtAdicionaisRemetente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAdicionaisRemetente.Multiline = False
        Me.txtAdicionaisRemetente.Name = "txtAdicionaisRemetente"
        Me.txtAdicionaisRemetente.NoBorderReadOnly = False
        Me.txtAdicionaisRemetente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAdicionaisRemetente.ReadOnly = False
        Me.txtAdicionaisRemetente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAdicionaisRemetente.SelTextNoFoco = False
        Me.txtAdicionaisRemetente.Size = New System.Drawing.Size(475, 20)
        Me.txtAdicionaisRemetente.SomenteMaiusculas = True
        Me.txtAdicionaisRemetente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nenhum
        Me.txtAdicionaisRemetente.TabIndex = 14
        Me.txtAdicionaisRemetente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAdicionaisRemetente.TextMask = ""
        Me.txtAdicionaisRemetente.Tipo = NorteNix.Controls.TipoDigitacao.Texto
        Me.txtAdicionaisRemetente.ToolTipText = ""
        '
        'btListarPecas
        '
        Me.btListarPecas.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btListarPecas.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btListarPecas.Image = Nothing
        Me.btListarPecas.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btListarPecas.Location = New System.Drawing.Point(164, 3)
        Me.btListarPecas.LockFormOnClick = False
        Me.btListarPecas.Name = "btListarPecas"
        Me.btListarPecas.Size = New System.Drawing.Size(120, 23)
        Me.btListarPecas.TabIndex = 24
        Me.btListarPecas.Text = "Listar Componentes"
        Me.btListarPecas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btListarPecas.ToolTipText = ""
        '
        'pnCredenciado
        '
        Me.pnCredenciado.Controls.Add(Me.GroupBox1)
        Me.pnCredenciado.Location = New System.Drawing.Point(6, 3)
        Me.pnCredenciado.Name = "pnCredenciado"
        Me.pnCredenciado.Size = New System.Drawing.Size(522, 74)
        Me.pnCredenciado.TabIndex = 4
        '
        'pnFiltros
        '
        Me.pnFiltros.Controls.Add(Me.GroupBox2)
        Me.pnFiltros.Controls.Add(Me.GroupBox3)
        Me.pnFiltros.Controls.Add(Me.GroupBox4)
        Me.pnFiltros.Location = New System.Drawing.Point(6, 77)
        Me.pnFiltros.Name = "pnFiltros"
        Me.pnFiltros.Size = New System.Drawing.Size(522, 408)
        Me.pnFiltros.TabIndex = 2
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
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Expandido
        Me.prOk.Location = New System.Drawing.Point(290, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.DireitaEsquerda
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 25
        Me.prOk.ToolTipText = ""
        '
        'btnRelacionarItens
        '
        Me.btnRelacionarItens.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRelacionarItens.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRelacionarItens.Image = Nothing
        Me.btnRelacionarItens.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRelacionarItens.Location = New System.Drawing.Point(61, 3)
        Me.btnRelacionarItens.LockFormOnClick = False
        Me.btnRelacionarItens.Name = "btnRelacionarItens"
        Me.btnRelacionarItens.Size = New System.Drawing.Size(97, 23)
        Me.btnRelacionarItens.TabIndex = 26
        Me.btnRelacionarItens.Text = "Relacionar Itens"
        Me.btnRelacionarItens.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRelacionarItens.ToolTipText = ""
        Me.btnRelacionarItens.Visible = False
        '
        'frmNotaFiscalEntrada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 531)
        Me.Name = "frmNotaFiscalEntrada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalhes Nota Fiscal Compra"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.gbTpDocumento.ResumeLayout(False)
        Me.gbTpDocumento.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.pnCredenciado.ResumeLayout(False)
        Me.pnFiltros.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCredenciadoNomeRazaoSocial As NorteNix.Controls.Gerais.prMask
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotaNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaCFOP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAdicionaisRemetente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtAdicionaisEmail As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtAdicionaisObservacoes As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btListarPecas As NorteNix.Controls.Gerais.prButton
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents gbTpDocumento As System.Windows.Forms.GroupBox
    Friend WithEvents rbTpDocumento_CPF As System.Windows.Forms.RadioButton
    Friend WithEvents rbTpDocumento_CNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents txtNotaSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaDataEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents txtRemetenteNomeRazaoSocial As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtRemetenteCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtCredenciadoCPFCNPJ As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents btnRemetenteLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemetenteEditar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemetenteNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents txtAdicionaisTelefone As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbTipoNota As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNotaCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents btnRelacionarItens As NorteNix.Controls.Gerais.prButton
End Class
