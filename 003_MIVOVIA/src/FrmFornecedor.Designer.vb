<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFornecedor
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gboxGeral = New System.Windows.Forms.GroupBox
        Me.pnlGeralCodigos = New System.Windows.Forms.Panel
        Me.txtCodigoCredenciado = New NorteNix.Controls.Gerais.prMask
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask
        Me.pnlGeralDados = New System.Windows.Forms.Panel
        Me.txtCelular = New NorteNix.Controls.Gerais.prMask
        Me.txtTelefone = New NorteNix.Controls.Gerais.prMask
        Me.txtEmail = New NorteNix.Controls.Gerais.prMask
        Me.txtNomeFantasia = New NorteNix.Controls.Gerais.prMask
        Me.txtRazaoSocial = New NorteNix.Controls.Gerais.prMask
        Me.txtRG = New NorteNix.Controls.Gerais.prMask
        Me.txtDocumento = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.txtInscricaoEstadual = New NorteNix.Controls.Gerais.prMask
        Me.cboTpPessoa = New NorteNix.Controls.Gerais.prCombo
        Me.txtTpPessoa = New NorteNix.Controls.Gerais.prMask
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask
        Me.gboxEndereco = New System.Windows.Forms.GroupBox
        Me.prCboMunicipio = New NorteNix.Controls.Gerais.prCombo
        Me.prUF = New NorteNix.Controls.Gerais.prUF
        Me.txtCEP = New NorteNix.Controls.Gerais.prMask
        Me.txtBairro = New NorteNix.Controls.Gerais.prMask
        Me.txtComplemento = New NorteNix.Controls.Gerais.prMask
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask
        Me.txtLogradouro = New NorteNix.Controls.Gerais.prMask
        Me.pnlSituacao = New System.Windows.Forms.Panel
        Me.txtSituacao = New NorteNix.Controls.Gerais.prMask
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.gboxGeral.SuspendLayout()
        Me.pnlGeralCodigos.SuspendLayout()
        Me.pnlGeralDados.SuspendLayout()
        Me.gboxEndereco.SuspendLayout()
        Me.pnlSituacao.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.PrOkCancelarAjuda)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 567)
        Me.pnlRodape.Size = New System.Drawing.Size(545, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.pnlSituacao)
        Me.pnlForm.Controls.Add(Me.gboxEndereco)
        Me.pnlForm.Controls.Add(Me.txtCredenciado)
        Me.pnlForm.Controls.Add(Me.gboxGeral)
        Me.pnlForm.Size = New System.Drawing.Size(545, 506)
        Me.pnlForm.TabIndex = 0
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Cent
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(301, 3)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 0
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'gboxGeral
        '
        Me.gboxGeral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxGeral.Controls.Add(Me.pnlGeralCodigos)
        Me.gboxGeral.Controls.Add(Me.pnlGeralDados)
        Me.gboxGeral.Location = New System.Drawing.Point(6, 38)
        Me.gboxGeral.Name = "gboxGeral"
        Me.gboxGeral.Size = New System.Drawing.Size(533, 239)
        Me.gboxGeral.TabIndex = 1
        Me.gboxGeral.TabStop = False
        Me.gboxGeral.Text = "Geral"
        '
        'pnlGeralCodigos
        '
        Me.pnlGeralCodigos.Controls.Add(Me.txtCodigoCredenciado)
        Me.pnlGeralCodigos.Controls.Add(Me.txtCodigo)
        Me.pnlGeralCodigos.Location = New System.Drawing.Point(6, 18)
        Me.pnlGeralCodigos.Name = "pnlGeralCodigos"
        Me.pnlGeralCodigos.Size = New System.Drawing.Size(521, 21)
        Me.pnlGeralCodigos.TabIndex = 0
        '
        'txtCodigoCredenciado
        '
        Me.txtCodigoCredenciado.AcceptsReturn = False
        Me.txtCodigoCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigoCredenciado.CaracteresAceitos = ""
        Me.txtCodigoCredenciado.CaracteresNaoAceitos = ""
        Me.txtCodigoCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigoCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoCredenciado.LabelText = "Código de Credenciado:"
        Me.txtCodigoCredenciado.LeftControl = 130
        Me.txtCodigoCredenciado.Location = New System.Drawing.Point(199, 0)
        Me.txtCodigoCredenciado.Mask = ""
        Me.txtCodigoCredenciado.MaxLength = 10
        Me.txtCodigoCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigoCredenciado.Multiline = False
        Me.txtCodigoCredenciado.Name = "txtCodigoCredenciado"
        Me.txtCodigoCredenciado.NoBorderReadOnly = True
        Me.txtCodigoCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigoCredenciado.ReadOnly = True
        Me.txtCodigoCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigoCredenciado.SelTextNoFoco = False
        Me.txtCodigoCredenciado.Size = New System.Drawing.Size(208, 20)
        Me.txtCodigoCredenciado.SomenteMaiusculas = True
        Me.txtCodigoCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtCodigoCredenciado.TabIndex = 1
        Me.txtCodigoCredenciado.TabStop = False
        Me.txtCodigoCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigoCredenciado.TextMask = ""
        Me.txtCodigoCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtCodigoCredenciado.ToolTipText = ""
        '
        'txtCodigo
        '
        Me.txtCodigo.AcceptsReturn = False
        Me.txtCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCodigo.CaracteresAceitos = ""
        Me.txtCodigo.CaracteresNaoAceitos = ""
        Me.txtCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 85
        Me.txtCodigo.Location = New System.Drawing.Point(9, 0)
        Me.txtCodigo.Mask = ""
        Me.txtCodigo.MaxLength = 10
        Me.txtCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCodigo.Multiline = False
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.NoBorderReadOnly = True
        Me.txtCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCodigo.SelTextNoFoco = False
        Me.txtCodigo.Size = New System.Drawing.Size(159, 20)
        Me.txtCodigo.SomenteMaiusculas = True
        Me.txtCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtCodigo.TabIndex = 0
        Me.txtCodigo.TabStop = False
        Me.txtCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCodigo.TextMask = ""
        Me.txtCodigo.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtCodigo.ToolTipText = ""
        '
        'pnlGeralDados
        '
        Me.pnlGeralDados.Controls.Add(Me.txtCelular)
        Me.pnlGeralDados.Controls.Add(Me.txtTelefone)
        Me.pnlGeralDados.Controls.Add(Me.txtEmail)
        Me.pnlGeralDados.Controls.Add(Me.txtNomeFantasia)
        Me.pnlGeralDados.Controls.Add(Me.txtRazaoSocial)
        Me.pnlGeralDados.Controls.Add(Me.txtRG)
        Me.pnlGeralDados.Controls.Add(Me.txtDocumento)
        Me.pnlGeralDados.Controls.Add(Me.txtInscricaoEstadual)
        Me.pnlGeralDados.Controls.Add(Me.cboTpPessoa)
        Me.pnlGeralDados.Controls.Add(Me.txtTpPessoa)
        Me.pnlGeralDados.Location = New System.Drawing.Point(6, 44)
        Me.pnlGeralDados.Name = "pnlGeralDados"
        Me.pnlGeralDados.Size = New System.Drawing.Size(523, 190)
        Me.pnlGeralDados.TabIndex = 1
        '
        'txtCelular
        '
        Me.txtCelular.AcceptsReturn = False
        Me.txtCelular.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCelular.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCelular.CaracteresAceitos = ""
        Me.txtCelular.CaracteresNaoAceitos = ""
        Me.txtCelular.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCelular.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCelular.LabelText = "Celular:"
        Me.txtCelular.LeftControl = 50
        Me.txtCelular.Location = New System.Drawing.Point(279, 166)
        Me.txtCelular.Mask = "(00) 0000-00000"
        Me.txtCelular.MaxLength = 15
        Me.txtCelular.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCelular.Multiline = False
        Me.txtCelular.Name = "txtCelular"
        Me.txtCelular.NoBorderReadOnly = True
        Me.txtCelular.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCelular.ReadOnly = False
        Me.txtCelular.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCelular.SelTextNoFoco = True
        Me.txtCelular.Size = New System.Drawing.Size(168, 20)
        Me.txtCelular.SomenteMaiusculas = True
        Me.txtCelular.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtCelular.TabIndex = 9
        Me.txtCelular.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCelular.TextMask = "(  )     -"
        Me.txtCelular.Tipo = NorteNix.Controls.TipoDigitacao.Mascara
        Me.txtCelular.ToolTipText = ""
        '
        'txtTelefone
        '
        Me.txtTelefone.AcceptsReturn = False
        Me.txtTelefone.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTelefone.CaracteresAceitos = ""
        Me.txtTelefone.CaracteresNaoAceitos = ""
        Me.txtTelefone.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTelefone.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefone.LabelText = "Telefone:"
        Me.txtTelefone.LeftControl = 85
        Me.txtTelefone.Location = New System.Drawing.Point(9, 166)
        Me.txtTelefone.Mask = "(00) 0000-00000"
        Me.txtTelefone.MaxLength = 15
        Me.txtTelefone.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTelefone.Multiline = False
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.NoBorderReadOnly = True
        Me.txtTelefone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTelefone.ReadOnly = False
        Me.txtTelefone.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTelefone.SelTextNoFoco = True
        Me.txtTelefone.Size = New System.Drawing.Size(203, 20)
        Me.txtTelefone.SomenteMaiusculas = True
        Me.txtTelefone.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtTelefone.TabIndex = 8
        Me.txtTelefone.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTelefone.TextMask = "(  )     -"
        Me.txtTelefone.Tipo = NorteNix.Controls.TipoDigitacao.Mascara
        Me.txtTelefone.ToolTipText = ""
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = False
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtEmail.CaracteresAceitos = "_-@"
        Me.txtEmail.CaracteresNaoAceitos = ""
        Me.txtEmail.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtEmail.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEmail.LabelText = "E-Mail:"
        Me.txtEmail.LeftControl = 85
        Me.txtEmail.Location = New System.Drawing.Point(9, 128)
        Me.txtEmail.Mask = ""
        Me.txtEmail.MaxLength = 100
        Me.txtEmail.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.NoBorderReadOnly = True
        Me.txtEmail.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEmail.ReadOnly = False
        Me.txtEmail.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEmail.SelTextNoFoco = False
        Me.txtEmail.Size = New System.Drawing.Size(499, 32)
        Me.txtEmail.SomenteMaiusculas = True
        Me.txtEmail.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Latin_1
        Me.txtEmail.TabIndex = 7
        Me.txtEmail.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtEmail.TextMask = ""
        Me.txtEmail.Tipo = NorteNix.Controls.TipoDigitacao.E_Mail
        Me.txtEmail.ToolTipText = ""
        '
        'txtNomeFantasia
        '
        Me.txtNomeFantasia.AcceptsReturn = False
        Me.txtNomeFantasia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeFantasia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeFantasia.CaracteresAceitos = ""
        Me.txtNomeFantasia.CaracteresNaoAceitos = ""
        Me.txtNomeFantasia.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNomeFantasia.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeFantasia.LabelText = "Nome Fantasia:"
        Me.txtNomeFantasia.LeftControl = 85
        Me.txtNomeFantasia.Location = New System.Drawing.Point(9, 90)
        Me.txtNomeFantasia.Mask = ""
        Me.txtNomeFantasia.MaxLength = 200
        Me.txtNomeFantasia.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeFantasia.Multiline = True
        Me.txtNomeFantasia.Name = "txtNomeFantasia"
        Me.txtNomeFantasia.NoBorderReadOnly = True
        Me.txtNomeFantasia.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeFantasia.ReadOnly = False
        Me.txtNomeFantasia.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeFantasia.SelTextNoFoco = False
        Me.txtNomeFantasia.Size = New System.Drawing.Size(499, 32)
        Me.txtNomeFantasia.SomenteMaiusculas = True
        Me.txtNomeFantasia.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtNomeFantasia.TabIndex = 6
        Me.txtNomeFantasia.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeFantasia.TextMask = ""
        Me.txtNomeFantasia.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtNomeFantasia.ToolTipText = ""
        '
        'txtRazaoSocial
        '
        Me.txtRazaoSocial.AcceptsReturn = False
        Me.txtRazaoSocial.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRazaoSocial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRazaoSocial.CaracteresAceitos = ""
        Me.txtRazaoSocial.CaracteresNaoAceitos = ""
        Me.txtRazaoSocial.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRazaoSocial.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRazaoSocial.LabelText = "Razão Social:"
        Me.txtRazaoSocial.LeftControl = 85
        Me.txtRazaoSocial.Location = New System.Drawing.Point(9, 52)
        Me.txtRazaoSocial.Mask = ""
        Me.txtRazaoSocial.MaxLength = 100
        Me.txtRazaoSocial.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRazaoSocial.Multiline = True
        Me.txtRazaoSocial.Name = "txtRazaoSocial"
        Me.txtRazaoSocial.NoBorderReadOnly = True
        Me.txtRazaoSocial.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRazaoSocial.ReadOnly = False
        Me.txtRazaoSocial.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRazaoSocial.SelTextNoFoco = False
        Me.txtRazaoSocial.Size = New System.Drawing.Size(499, 32)
        Me.txtRazaoSocial.SomenteMaiusculas = True
        Me.txtRazaoSocial.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtRazaoSocial.TabIndex = 5
        Me.txtRazaoSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRazaoSocial.TextMask = ""
        Me.txtRazaoSocial.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtRazaoSocial.ToolTipText = ""
        '
        'txtRG
        '
        Me.txtRG.AcceptsReturn = False
        Me.txtRG.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRG.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRG.CaracteresAceitos = ""
        Me.txtRG.CaracteresNaoAceitos = ""
        Me.txtRG.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRG.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRG.LabelText = "RG:"
        Me.txtRG.LeftControl = 34
        Me.txtRG.Location = New System.Drawing.Point(309, 26)
        Me.txtRG.Mask = ""
        Me.txtRG.MaxLength = 14
        Me.txtRG.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRG.Multiline = False
        Me.txtRG.Name = "txtRG"
        Me.txtRG.NoBorderReadOnly = True
        Me.txtRG.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRG.ReadOnly = False
        Me.txtRG.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRG.SelTextNoFoco = False
        Me.txtRG.Size = New System.Drawing.Size(146, 20)
        Me.txtRG.SomenteMaiusculas = True
        Me.txtRG.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtRG.TabIndex = 4
        Me.txtRG.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRG.TextMask = ""
        Me.txtRG.Tipo = NorteNix.Controls.TipoDigitacao.Numeros_Inteiros
        Me.txtRG.ToolTipText = ""
        '
        'txtDocumento
        '
        Me.txtDocumento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDocumento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocumento.LabelText = "Documento:"
        Me.txtDocumento.LeftControl = 85
        Me.txtDocumento.Location = New System.Drawing.Point(9, 26)
        Me.txtDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.NoBorderReadOnly = True
        Me.txtDocumento.ReadOnly = False
        Me.txtDocumento.SelTextNoFoco = True
        Me.txtDocumento.Size = New System.Drawing.Size(209, 20)
        Me.txtDocumento.TabIndex = 3
        Me.txtDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDocumento.TextMask = "   .   .   -"
        Me.txtDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.txtDocumento.ToolTipText = ""
        '
        'txtInscricaoEstadual
        '
        Me.txtInscricaoEstadual.AcceptsReturn = False
        Me.txtInscricaoEstadual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInscricaoEstadual.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInscricaoEstadual.CaracteresAceitos = ""
        Me.txtInscricaoEstadual.CaracteresNaoAceitos = ""
        Me.txtInscricaoEstadual.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtInscricaoEstadual.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInscricaoEstadual.LabelText = "Inscrição Estadual:"
        Me.txtInscricaoEstadual.LeftControl = 105
        Me.txtInscricaoEstadual.Location = New System.Drawing.Point(238, 0)
        Me.txtInscricaoEstadual.Mask = ""
        Me.txtInscricaoEstadual.MaxLength = 14
        Me.txtInscricaoEstadual.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInscricaoEstadual.Multiline = False
        Me.txtInscricaoEstadual.Name = "txtInscricaoEstadual"
        Me.txtInscricaoEstadual.NoBorderReadOnly = True
        Me.txtInscricaoEstadual.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInscricaoEstadual.ReadOnly = False
        Me.txtInscricaoEstadual.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInscricaoEstadual.SelTextNoFoco = False
        Me.txtInscricaoEstadual.Size = New System.Drawing.Size(203, 20)
        Me.txtInscricaoEstadual.SomenteMaiusculas = True
        Me.txtInscricaoEstadual.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtInscricaoEstadual.TabIndex = 2
        Me.txtInscricaoEstadual.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInscricaoEstadual.TextMask = ""
        Me.txtInscricaoEstadual.Tipo = NorteNix.Controls.TipoDigitacao.Numeros_Inteiros
        Me.txtInscricaoEstadual.ToolTipText = ""
        '
        'cboTpPessoa
        '
        Me.cboTpPessoa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTpPessoa.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboTpPessoa.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboTpPessoa.ColDelim = ";"
        Me.cboTpPessoa.DisplayMember = ""
        Me.cboTpPessoa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTpPessoa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTpPessoa.LabelText = "Tipo:"
        Me.cboTpPessoa.LeftControl = 85
        Me.cboTpPessoa.Location = New System.Drawing.Point(9, 0)
        Me.cboTpPessoa.MaxLength = 0
        Me.cboTpPessoa.Name = "cboTpPessoa"
        Me.cboTpPessoa.NomeChaveHistorico = ""
        Me.cboTpPessoa.ReadOnly = False
        Me.cboTpPessoa.Size = New System.Drawing.Size(209, 21)
        Me.cboTpPessoa.SomenteMaiusculas = False
        Me.cboTpPessoa.Sorted = False
        Me.cboTpPessoa.TabIndex = 0
        Me.cboTpPessoa.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.cboTpPessoa.ToolTipText = ""
        Me.cboTpPessoa.UsarHistorico = False
        Me.cboTpPessoa.ValueCol = 1
        Me.cboTpPessoa.ValueMember = ""
        '
        'txtTpPessoa
        '
        Me.txtTpPessoa.AcceptsReturn = False
        Me.txtTpPessoa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTpPessoa.CaracteresAceitos = ""
        Me.txtTpPessoa.CaracteresNaoAceitos = ""
        Me.txtTpPessoa.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTpPessoa.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTpPessoa.LabelText = "Tipo:"
        Me.txtTpPessoa.LeftControl = 85
        Me.txtTpPessoa.Location = New System.Drawing.Point(9, 0)
        Me.txtTpPessoa.Mask = ""
        Me.txtTpPessoa.MaxLength = 14
        Me.txtTpPessoa.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTpPessoa.Multiline = False
        Me.txtTpPessoa.Name = "txtTpPessoa"
        Me.txtTpPessoa.NoBorderReadOnly = True
        Me.txtTpPessoa.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTpPessoa.ReadOnly = False
        Me.txtTpPessoa.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTpPessoa.SelTextNoFoco = False
        Me.txtTpPessoa.Size = New System.Drawing.Size(209, 20)
        Me.txtTpPessoa.SomenteMaiusculas = True
        Me.txtTpPessoa.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtTpPessoa.TabIndex = 1
        Me.txtTpPessoa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTpPessoa.TextMask = ""
        Me.txtTpPessoa.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtTpPessoa.ToolTipText = ""
        Me.txtTpPessoa.Visible = False
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = "Credenciado:"
        Me.txtCredenciado.LeftControl = 100
        Me.txtCredenciado.Location = New System.Drawing.Point(6, 12)
        Me.txtCredenciado.Mask = ""
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciado.Multiline = False
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.NoBorderReadOnly = True
        Me.txtCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciado.ReadOnly = False
        Me.txtCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciado.SelTextNoFoco = False
        Me.txtCredenciado.Size = New System.Drawing.Size(523, 20)
        Me.txtCredenciado.SomenteMaiusculas = True
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtCredenciado.TabIndex = 0
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.TextMask = ""
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtCredenciado.ToolTipText = ""
        '
        'gboxEndereco
        '
        Me.gboxEndereco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxEndereco.Controls.Add(Me.prCboMunicipio)
        Me.gboxEndereco.Controls.Add(Me.prUF)
        Me.gboxEndereco.Controls.Add(Me.txtCEP)
        Me.gboxEndereco.Controls.Add(Me.txtBairro)
        Me.gboxEndereco.Controls.Add(Me.txtComplemento)
        Me.gboxEndereco.Controls.Add(Me.txtNumero)
        Me.gboxEndereco.Controls.Add(Me.txtLogradouro)
        Me.gboxEndereco.Location = New System.Drawing.Point(6, 283)
        Me.gboxEndereco.Name = "gboxEndereco"
        Me.gboxEndereco.Size = New System.Drawing.Size(533, 191)
        Me.gboxEndereco.TabIndex = 2
        Me.gboxEndereco.TabStop = False
        Me.gboxEndereco.Text = "Endereço"
        '
        'prCboMunicipio
        '
        Me.prCboMunicipio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.prCboMunicipio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.prCboMunicipio.ColDelim = ";"
        Me.prCboMunicipio.DisplayMember = ""
        Me.prCboMunicipio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.prCboMunicipio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prCboMunicipio.LabelText = "Município:"
        Me.prCboMunicipio.LeftControl = 60
        Me.prCboMunicipio.Location = New System.Drawing.Point(160, 133)
        Me.prCboMunicipio.MaxLength = 0
        Me.prCboMunicipio.Name = "prCboMunicipio"
        Me.prCboMunicipio.NomeChaveHistorico = ""
        Me.prCboMunicipio.ReadOnly = True
        Me.prCboMunicipio.Size = New System.Drawing.Size(273, 21)
        Me.prCboMunicipio.SomenteMaiusculas = False
        Me.prCboMunicipio.Sorted = False
        Me.prCboMunicipio.TabIndex = 5
        Me.prCboMunicipio.TabStop = False
        Me.prCboMunicipio.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.prCboMunicipio.ToolTipText = ""
        Me.prCboMunicipio.UsarHistorico = False
        Me.prCboMunicipio.ValueCol = 0
        Me.prCboMunicipio.ValueMember = ""
        '
        'prUF
        '
        Me.prUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prUF.LabelText = "UF:"
        Me.prUF.LeftControl = 85
        Me.prUF.Location = New System.Drawing.Point(15, 134)
        Me.prUF.Name = "prUF"
        Me.prUF.ReadOnly = False
        Me.prUF.RetirarUF = ""
        Me.prUF.Size = New System.Drawing.Size(138, 21)
        Me.prUF.TabIndex = 4
        Me.prUF.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.prUF.ToolTipText = ""
        Me.prUF.UFsRENAINF = False
        Me.prUF.UsarEstrangeira = False
        '
        'txtCEP
        '
        Me.txtCEP.AcceptsReturn = False
        Me.txtCEP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCEP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCEP.CaracteresAceitos = ""
        Me.txtCEP.CaracteresNaoAceitos = ""
        Me.txtCEP.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCEP.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.LabelText = "CEP:"
        Me.txtCEP.LeftControl = 85
        Me.txtCEP.Location = New System.Drawing.Point(15, 161)
        Me.txtCEP.Mask = "00000-000"
        Me.txtCEP.MaxLength = 10
        Me.txtCEP.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCEP.Multiline = False
        Me.txtCEP.Name = "txtCEP"
        Me.txtCEP.NoBorderReadOnly = True
        Me.txtCEP.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCEP.ReadOnly = False
        Me.txtCEP.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCEP.SelTextNoFoco = False
        Me.txtCEP.Size = New System.Drawing.Size(170, 20)
        Me.txtCEP.SomenteMaiusculas = True
        Me.txtCEP.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtCEP.TabIndex = 6
        Me.txtCEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCEP.TextMask = "     -"
        Me.txtCEP.Tipo = NorteNix.Controls.TipoDigitacao.Mascara
        Me.txtCEP.ToolTipText = ""
        '
        'txtBairro
        '
        Me.txtBairro.AcceptsReturn = False
        Me.txtBairro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBairro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtBairro.CaracteresAceitos = ""
        Me.txtBairro.CaracteresNaoAceitos = "'"""
        Me.txtBairro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtBairro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.LabelText = "Bairro:"
        Me.txtBairro.LeftControl = 85
        Me.txtBairro.Location = New System.Drawing.Point(15, 95)
        Me.txtBairro.Mask = ""
        Me.txtBairro.MaxLength = 100
        Me.txtBairro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtBairro.Multiline = True
        Me.txtBairro.Name = "txtBairro"
        Me.txtBairro.NoBorderReadOnly = True
        Me.txtBairro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtBairro.ReadOnly = False
        Me.txtBairro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtBairro.SelTextNoFoco = False
        Me.txtBairro.Size = New System.Drawing.Size(502, 32)
        Me.txtBairro.SomenteMaiusculas = True
        Me.txtBairro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtBairro.TabIndex = 3
        Me.txtBairro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtBairro.TextMask = ""
        Me.txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtBairro.ToolTipText = ""
        '
        'txtComplemento
        '
        Me.txtComplemento.AcceptsReturn = False
        Me.txtComplemento.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComplemento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComplemento.CaracteresAceitos = ""
        Me.txtComplemento.CaracteresNaoAceitos = "'"""
        Me.txtComplemento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComplemento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComplemento.LabelText = "Complemento:"
        Me.txtComplemento.LeftControl = 85
        Me.txtComplemento.Location = New System.Drawing.Point(185, 57)
        Me.txtComplemento.Mask = ""
        Me.txtComplemento.MaxLength = 50
        Me.txtComplemento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComplemento.Multiline = True
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.NoBorderReadOnly = True
        Me.txtComplemento.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComplemento.ReadOnly = False
        Me.txtComplemento.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComplemento.SelTextNoFoco = False
        Me.txtComplemento.Size = New System.Drawing.Size(332, 32)
        Me.txtComplemento.SomenteMaiusculas = True
        Me.txtComplemento.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtComplemento.TabIndex = 2
        Me.txtComplemento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComplemento.TextMask = ""
        Me.txtComplemento.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtComplemento.ToolTipText = ""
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
        Me.txtNumero.LeftControl = 85
        Me.txtNumero.Location = New System.Drawing.Point(15, 57)
        Me.txtNumero.Mask = ""
        Me.txtNumero.MaxLength = 10
        Me.txtNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNumero.Multiline = False
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.NoBorderReadOnly = True
        Me.txtNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNumero.ReadOnly = False
        Me.txtNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNumero.SelTextNoFoco = False
        Me.txtNumero.Size = New System.Drawing.Size(164, 20)
        Me.txtNumero.SomenteMaiusculas = True
        Me.txtNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtNumero.TabIndex = 1
        Me.txtNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNumero.TextMask = ""
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Numeros_Inteiros
        Me.txtNumero.ToolTipText = ""
        '
        'txtLogradouro
        '
        Me.txtLogradouro.AcceptsReturn = False
        Me.txtLogradouro.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLogradouro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtLogradouro.CaracteresAceitos = ""
        Me.txtLogradouro.CaracteresNaoAceitos = "'"""
        Me.txtLogradouro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtLogradouro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.LabelText = "Logradouro:"
        Me.txtLogradouro.LeftControl = 85
        Me.txtLogradouro.Location = New System.Drawing.Point(15, 19)
        Me.txtLogradouro.Mask = ""
        Me.txtLogradouro.MaxLength = 100
        Me.txtLogradouro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtLogradouro.Multiline = True
        Me.txtLogradouro.Name = "txtLogradouro"
        Me.txtLogradouro.NoBorderReadOnly = True
        Me.txtLogradouro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtLogradouro.ReadOnly = False
        Me.txtLogradouro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLogradouro.SelTextNoFoco = False
        Me.txtLogradouro.Size = New System.Drawing.Size(502, 32)
        Me.txtLogradouro.SomenteMaiusculas = True
        Me.txtLogradouro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtLogradouro.TabIndex = 0
        Me.txtLogradouro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLogradouro.TextMask = ""
        Me.txtLogradouro.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtLogradouro.ToolTipText = ""
        '
        'pnlSituacao
        '
        Me.pnlSituacao.Controls.Add(Me.txtSituacao)
        Me.pnlSituacao.Location = New System.Drawing.Point(6, 480)
        Me.pnlSituacao.Name = "pnlSituacao"
        Me.pnlSituacao.Size = New System.Drawing.Size(523, 21)
        Me.pnlSituacao.TabIndex = 3
        Me.pnlSituacao.Visible = False
        '
        'txtSituacao
        '
        Me.txtSituacao.AcceptsReturn = False
        Me.txtSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacao.CaracteresAceitos = ""
        Me.txtSituacao.CaracteresNaoAceitos = ""
        Me.txtSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.LabelText = "Situação:"
        Me.txtSituacao.LeftControl = 85
        Me.txtSituacao.Location = New System.Drawing.Point(15, 0)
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
        Me.txtSituacao.Size = New System.Drawing.Size(502, 20)
        Me.txtSituacao.SomenteMaiusculas = True
        Me.txtSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Nao_Usar
        Me.txtSituacao.TabIndex = 0
        Me.txtSituacao.TabStop = False
        Me.txtSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacao.TextMask = ""
        Me.txtSituacao.Tipo = NorteNix.Controls.TipoDigitacao.Letras_e_Numeros
        Me.txtSituacao.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'FrmFornecedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(545, 596)
        Me.Name = "FrmFornecedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.gboxGeral.ResumeLayout(False)
        Me.pnlGeralCodigos.ResumeLayout(False)
        Me.pnlGeralDados.ResumeLayout(False)
        Me.gboxEndereco.ResumeLayout(False)
        Me.pnlSituacao.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gboxGeral As System.Windows.Forms.GroupBox
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlGeralCodigos As System.Windows.Forms.Panel
    Friend WithEvents txtCodigoCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlGeralDados As System.Windows.Forms.Panel
    Friend WithEvents txtDocumento As NorteNix.Controls.Gerais.prCPFCNPJ
    Friend WithEvents txtInscricaoEstadual As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cboTpPessoa As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtRazaoSocial As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtRG As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtEmail As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeFantasia As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTelefone As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCelular As NorteNix.Controls.Gerais.prMask
    Friend WithEvents gboxEndereco As System.Windows.Forms.GroupBox
    Friend WithEvents txtLogradouro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComplemento As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCEP As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtBairro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents pnlSituacao As System.Windows.Forms.Panel
    Friend WithEvents txtSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTpPessoa As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prUF As NorteNix.Controls.Gerais.prUF
    Friend WithEvents prCboMunicipio As NorteNix.Controls.Gerais.prCombo
End Class
