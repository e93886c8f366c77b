<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculo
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
        Me.gbxVeiculo = New System.Windows.Forms.GroupBox()
        Me.cbAutorizado = New NorteNix.Controls.Gerais.prCombo()
        Me.txtTipo = New NorteNix.Controls.Gerais.prMask()
        Me.txtObservacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtCor = New NorteNix.Controls.Gerais.prMask()
        Me.txtModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtMarca = New NorteNix.Controls.Gerais.prMask()
        Me.txtChassi = New NorteNix.Controls.Gerais.prMask()
        Me.txtPlaca = New NorteNix.Controls.Gerais.prMask()
        Me.CbCor = New NorteNix.Controls.Gerais.prCombo()
        Me.txtAnoModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtAnoFabricacao = New NorteNix.Controls.Gerais.prMask()
        Me.txtRenavam = New NorteNix.Controls.Gerais.prMask()
        Me.cbModelo = New NorteNix.Controls.Gerais.prCombo()
        Me.cbMarca = New NorteNix.Controls.Gerais.prCombo()
        Me.cbChassi = New NorteNix.Controls.Veiculos.VeiChassi()
        Me.cbPlaca = New NorteNix.Controls.Veiculos.VeiPlaca()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gbxVeiculo.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxVeiculo
        '
        Me.gbxVeiculo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxVeiculo.Controls.Add(Me.cbAutorizado)
        Me.gbxVeiculo.Controls.Add(Me.txtTipo)
        Me.gbxVeiculo.Controls.Add(Me.txtObservacao)
        Me.gbxVeiculo.Controls.Add(Me.txtCor)
        Me.gbxVeiculo.Controls.Add(Me.txtModelo)
        Me.gbxVeiculo.Controls.Add(Me.txtMarca)
        Me.gbxVeiculo.Controls.Add(Me.txtChassi)
        Me.gbxVeiculo.Controls.Add(Me.txtPlaca)
        Me.gbxVeiculo.Controls.Add(Me.CbCor)
        Me.gbxVeiculo.Controls.Add(Me.txtAnoModelo)
        Me.gbxVeiculo.Controls.Add(Me.txtAnoFabricacao)
        Me.gbxVeiculo.Controls.Add(Me.txtRenavam)
        Me.gbxVeiculo.Controls.Add(Me.cbModelo)
        Me.gbxVeiculo.Controls.Add(Me.cbMarca)
        Me.gbxVeiculo.Controls.Add(Me.cbChassi)
        Me.gbxVeiculo.Controls.Add(Me.cbPlaca)
        Me.gbxVeiculo.Location = New System.Drawing.Point(6, 6)
        Me.gbxVeiculo.Name = "gbxVeiculo"
        Me.gbxVeiculo.Size = New System.Drawing.Size(534, 290)
        Me.gbxVeiculo.TabIndex = 13
        Me.gbxVeiculo.TabStop = False
        Me.gbxVeiculo.Text = "Veículo"
        '
        'cbAutorizado
        '
        Me.cbAutorizado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cbAutorizado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cbAutorizado.ColDelim = ";"
        Me.cbAutorizado.DisplayMember = ""
        Me.cbAutorizado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAutorizado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbAutorizado.LabelText = "Aut. Calmetec:"
        Me.cbAutorizado.LeftControl = 90
        Me.cbAutorizado.Location = New System.Drawing.Point(17, 253)
        Me.cbAutorizado.MaxLength = 0
        Me.cbAutorizado.Name = "cbAutorizado"
        Me.cbAutorizado.NomeChaveHistorico = ""
        Me.cbAutorizado.ReadOnly = False
        Me.cbAutorizado.Size = New System.Drawing.Size(241, 21)
        Me.cbAutorizado.SomenteMaiusculas = False
        Me.cbAutorizado.Sorted = False
        Me.cbAutorizado.TabIndex = 23
        Me.cbAutorizado.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cbAutorizado.ToolTipText = ""
        Me.cbAutorizado.UsarHistorico = False
        Me.cbAutorizado.ValueCol = 0
        Me.cbAutorizado.ValueMember = ""
        '
        'txtTipo
        '
        Me.txtTipo.AcceptsReturn = False
        Me.txtTipo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTipo.CaracteresAceitos = ""
        Me.txtTipo.CaracteresNaoAceitos = ""
        Me.txtTipo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTipo.LabelText = "Tipo:"
        Me.txtTipo.LeftControl = 70
        Me.txtTipo.Location = New System.Drawing.Point(235, 55)
        Me.txtTipo.Mask = ""
        Me.txtTipo.MaxLength = 0
        Me.txtTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTipo.Multiline = False
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.NoBorderReadOnly = False
        Me.txtTipo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTipo.ReadOnly = True
        Me.txtTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTipo.SelTextNoFoco = False
        Me.txtTipo.Size = New System.Drawing.Size(244, 20)
        Me.txtTipo.SomenteMaiusculas = True
        Me.txtTipo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtTipo.TabIndex = 19
        Me.txtTipo.TabStop = False
        Me.txtTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTipo.TextMask = ""
        Me.txtTipo.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtTipo.ToolTipText = ""
        Me.txtTipo.Visible = False
        '
        'txtObservacao
        '
        Me.txtObservacao.AcceptsReturn = False
        Me.txtObservacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtObservacao.CaracteresAceitos = ""
        Me.txtObservacao.CaracteresNaoAceitos = ""
        Me.txtObservacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtObservacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtObservacao.LabelText = "Observação:"
        Me.txtObservacao.LeftControl = 90
        Me.txtObservacao.Location = New System.Drawing.Point(17, 197)
        Me.txtObservacao.Mask = ""
        Me.txtObservacao.MaxLength = 100
        Me.txtObservacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtObservacao.Multiline = True
        Me.txtObservacao.Name = "txtObservacao"
        Me.txtObservacao.NoBorderReadOnly = False
        Me.txtObservacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtObservacao.ReadOnly = False
        Me.txtObservacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtObservacao.SelTextNoFoco = False
        Me.txtObservacao.Size = New System.Drawing.Size(462, 50)
        Me.txtObservacao.SomenteMaiusculas = True
        Me.txtObservacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtObservacao.TabIndex = 17
        Me.txtObservacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtObservacao.TextMask = ""
        Me.txtObservacao.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtObservacao.ToolTipText = ""
        '
        'txtCor
        '
        Me.txtCor.AcceptsReturn = False
        Me.txtCor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCor.CaracteresAceitos = ""
        Me.txtCor.CaracteresNaoAceitos = ""
        Me.txtCor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCor.LabelText = "Cor:"
        Me.txtCor.LeftControl = 90
        Me.txtCor.Location = New System.Drawing.Point(17, 170)
        Me.txtCor.Mask = ""
        Me.txtCor.MaxLength = 30
        Me.txtCor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCor.Multiline = False
        Me.txtCor.Name = "txtCor"
        Me.txtCor.NoBorderReadOnly = False
        Me.txtCor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCor.ReadOnly = False
        Me.txtCor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCor.SelTextNoFoco = False
        Me.txtCor.Size = New System.Drawing.Size(195, 20)
        Me.txtCor.SomenteMaiusculas = True
        Me.txtCor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtCor.TabIndex = 16
        Me.txtCor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCor.TextMask = ""
        Me.txtCor.Tipo = NorteNix.Controls.TipoDigitacao.LetrasNumeros
        Me.txtCor.ToolTipText = ""
        '
        'txtModelo
        '
        Me.txtModelo.AcceptsReturn = False
        Me.txtModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtModelo.CaracteresAceitos = ""
        Me.txtModelo.CaracteresNaoAceitos = ""
        Me.txtModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtModelo.LabelText = "Modelo:"
        Me.txtModelo.LeftControl = 90
        Me.txtModelo.Location = New System.Drawing.Point(17, 115)
        Me.txtModelo.Mask = ""
        Me.txtModelo.MaxLength = 0
        Me.txtModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtModelo.Multiline = False
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.NoBorderReadOnly = False
        Me.txtModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtModelo.ReadOnly = False
        Me.txtModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtModelo.SelTextNoFoco = False
        Me.txtModelo.Size = New System.Drawing.Size(241, 20)
        Me.txtModelo.SomenteMaiusculas = True
        Me.txtModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtModelo.TabIndex = 15
        Me.txtModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModelo.TextMask = ""
        Me.txtModelo.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtModelo.ToolTipText = ""
        '
        'txtMarca
        '
        Me.txtMarca.AcceptsReturn = False
        Me.txtMarca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtMarca.CaracteresAceitos = ""
        Me.txtMarca.CaracteresNaoAceitos = ""
        Me.txtMarca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMarca.LabelText = "Marca:"
        Me.txtMarca.LeftControl = 90
        Me.txtMarca.Location = New System.Drawing.Point(17, 84)
        Me.txtMarca.Mask = ""
        Me.txtMarca.MaxLength = 0
        Me.txtMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtMarca.Multiline = False
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.NoBorderReadOnly = False
        Me.txtMarca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtMarca.ReadOnly = False
        Me.txtMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMarca.SelTextNoFoco = False
        Me.txtMarca.Size = New System.Drawing.Size(241, 20)
        Me.txtMarca.SomenteMaiusculas = True
        Me.txtMarca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtMarca.TabIndex = 14
        Me.txtMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtMarca.TextMask = ""
        Me.txtMarca.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtMarca.ToolTipText = ""
        '
        'txtChassi
        '
        Me.txtChassi.AcceptsReturn = False
        Me.txtChassi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtChassi.CaracteresAceitos = ""
        Me.txtChassi.CaracteresNaoAceitos = ""
        Me.txtChassi.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtChassi.LabelText = "Chassi:"
        Me.txtChassi.LeftControl = 90
        Me.txtChassi.Location = New System.Drawing.Point(235, 29)
        Me.txtChassi.Mask = ""
        Me.txtChassi.MaxLength = 20
        Me.txtChassi.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtChassi.Multiline = False
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.NoBorderReadOnly = False
        Me.txtChassi.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtChassi.ReadOnly = False
        Me.txtChassi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChassi.SelTextNoFoco = False
        Me.txtChassi.Size = New System.Drawing.Size(244, 20)
        Me.txtChassi.SomenteMaiusculas = True
        Me.txtChassi.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtChassi.TabIndex = 13
        Me.txtChassi.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtChassi.TextMask = ""
        Me.txtChassi.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtChassi.ToolTipText = ""
        '
        'txtPlaca
        '
        Me.txtPlaca.AcceptsReturn = False
        Me.txtPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtPlaca.CaracteresAceitos = ""
        Me.txtPlaca.CaracteresNaoAceitos = ""
        Me.txtPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPlaca.LabelText = "Placa:"
        Me.txtPlaca.LeftControl = 90
        Me.txtPlaca.Location = New System.Drawing.Point(17, 29)
        Me.txtPlaca.Mask = ""
        Me.txtPlaca.MaxLength = 7
        Me.txtPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtPlaca.Multiline = False
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.NoBorderReadOnly = False
        Me.txtPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtPlaca.ReadOnly = False
        Me.txtPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtPlaca.SelTextNoFoco = False
        Me.txtPlaca.Size = New System.Drawing.Size(195, 20)
        Me.txtPlaca.SomenteMaiusculas = True
        Me.txtPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtPlaca.TabIndex = 12
        Me.txtPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtPlaca.TextMask = ""
        Me.txtPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.txtPlaca.ToolTipText = ""
        '
        'CbCor
        '
        Me.CbCor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.CbCor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.CbCor.ColDelim = ";"
        Me.CbCor.DisplayMember = ""
        Me.CbCor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbCor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CbCor.LabelText = "Cor:"
        Me.CbCor.LeftControl = 90
        Me.CbCor.Location = New System.Drawing.Point(17, 170)
        Me.CbCor.MaxLength = 50
        Me.CbCor.Name = "CbCor"
        Me.CbCor.NomeChaveHistorico = ""
        Me.CbCor.ReadOnly = False
        Me.CbCor.Size = New System.Drawing.Size(195, 21)
        Me.CbCor.SomenteMaiusculas = False
        Me.CbCor.Sorted = False
        Me.CbCor.TabIndex = 9
        Me.CbCor.Tipo = NorteNix.Controls.TipoDigitacao.LetrasNumeros
        Me.CbCor.ToolTipText = ""
        Me.CbCor.UsarHistorico = False
        Me.CbCor.ValueCol = 0
        Me.CbCor.ValueMember = ""
        '
        'txtAnoModelo
        '
        Me.txtAnoModelo.AcceptsReturn = False
        Me.txtAnoModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnoModelo.CaracteresAceitos = ""
        Me.txtAnoModelo.CaracteresNaoAceitos = ""
        Me.txtAnoModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAnoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAnoModelo.LabelText = "Ano Modelo:"
        Me.txtAnoModelo.LeftControl = 90
        Me.txtAnoModelo.Location = New System.Drawing.Point(235, 144)
        Me.txtAnoModelo.Mask = ""
        Me.txtAnoModelo.MaxLength = 4
        Me.txtAnoModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAnoModelo.Multiline = False
        Me.txtAnoModelo.Name = "txtAnoModelo"
        Me.txtAnoModelo.NoBorderReadOnly = False
        Me.txtAnoModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAnoModelo.ReadOnly = False
        Me.txtAnoModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAnoModelo.SelTextNoFoco = False
        Me.txtAnoModelo.Size = New System.Drawing.Size(195, 20)
        Me.txtAnoModelo.SomenteMaiusculas = True
        Me.txtAnoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtAnoModelo.TabIndex = 7
        Me.txtAnoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAnoModelo.TextMask = ""
        Me.txtAnoModelo.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtAnoModelo.ToolTipText = ""
        '
        'txtAnoFabricacao
        '
        Me.txtAnoFabricacao.AcceptsReturn = False
        Me.txtAnoFabricacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtAnoFabricacao.CaracteresAceitos = ""
        Me.txtAnoFabricacao.CaracteresNaoAceitos = ""
        Me.txtAnoFabricacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtAnoFabricacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAnoFabricacao.LabelText = "Ano Fabricação:"
        Me.txtAnoFabricacao.LeftControl = 90
        Me.txtAnoFabricacao.Location = New System.Drawing.Point(17, 144)
        Me.txtAnoFabricacao.Mask = ""
        Me.txtAnoFabricacao.MaxLength = 4
        Me.txtAnoFabricacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtAnoFabricacao.Multiline = False
        Me.txtAnoFabricacao.Name = "txtAnoFabricacao"
        Me.txtAnoFabricacao.NoBorderReadOnly = False
        Me.txtAnoFabricacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAnoFabricacao.ReadOnly = False
        Me.txtAnoFabricacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAnoFabricacao.SelTextNoFoco = False
        Me.txtAnoFabricacao.Size = New System.Drawing.Size(195, 20)
        Me.txtAnoFabricacao.SomenteMaiusculas = True
        Me.txtAnoFabricacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtAnoFabricacao.TabIndex = 6
        Me.txtAnoFabricacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtAnoFabricacao.TextMask = ""
        Me.txtAnoFabricacao.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtAnoFabricacao.ToolTipText = ""
        '
        'txtRenavam
        '
        Me.txtRenavam.AcceptsReturn = False
        Me.txtRenavam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtRenavam.CaracteresAceitos = ""
        Me.txtRenavam.CaracteresNaoAceitos = ""
        Me.txtRenavam.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtRenavam.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRenavam.LabelText = "Renavam:"
        Me.txtRenavam.LeftControl = 90
        Me.txtRenavam.Location = New System.Drawing.Point(17, 56)
        Me.txtRenavam.Mask = ""
        Me.txtRenavam.MaxLength = 15
        Me.txtRenavam.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtRenavam.Multiline = False
        Me.txtRenavam.Name = "txtRenavam"
        Me.txtRenavam.NoBorderReadOnly = False
        Me.txtRenavam.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtRenavam.ReadOnly = False
        Me.txtRenavam.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtRenavam.SelTextNoFoco = False
        Me.txtRenavam.Size = New System.Drawing.Size(195, 20)
        Me.txtRenavam.SomenteMaiusculas = True
        Me.txtRenavam.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.PermitirTodos
        Me.txtRenavam.TabIndex = 3
        Me.txtRenavam.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtRenavam.TextMask = ""
        Me.txtRenavam.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.txtRenavam.ToolTipText = ""
        '
        'cbModelo
        '
        Me.cbModelo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbModelo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbModelo.ColDelim = ";"
        Me.cbModelo.DisplayMember = ""
        Me.cbModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbModelo.LabelText = "Modelo:"
        Me.cbModelo.LeftControl = 90
        Me.cbModelo.Location = New System.Drawing.Point(17, 115)
        Me.cbModelo.Margin = New System.Windows.Forms.Padding(5)
        Me.cbModelo.MaxLength = 0
        Me.cbModelo.Name = "cbModelo"
        Me.cbModelo.NomeChaveHistorico = ""
        Me.cbModelo.ReadOnly = True
        Me.cbModelo.Size = New System.Drawing.Size(241, 21)
        Me.cbModelo.SomenteMaiusculas = False
        Me.cbModelo.Sorted = False
        Me.cbModelo.TabIndex = 5
        Me.cbModelo.TabStop = False
        Me.cbModelo.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cbModelo.ToolTipText = ""
        Me.cbModelo.UsarHistorico = False
        Me.cbModelo.ValueCol = 0
        Me.cbModelo.ValueMember = ""
        '
        'cbMarca
        '
        Me.cbMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbMarca.ColDelim = ";"
        Me.cbMarca.DisplayMember = ""
        Me.cbMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbMarca.LabelText = "Marca:"
        Me.cbMarca.LeftControl = 90
        Me.cbMarca.Location = New System.Drawing.Point(17, 84)
        Me.cbMarca.Margin = New System.Windows.Forms.Padding(5)
        Me.cbMarca.MaxLength = 0
        Me.cbMarca.Name = "cbMarca"
        Me.cbMarca.NomeChaveHistorico = ""
        Me.cbMarca.ReadOnly = False
        Me.cbMarca.Size = New System.Drawing.Size(241, 21)
        Me.cbMarca.SomenteMaiusculas = False
        Me.cbMarca.Sorted = False
        Me.cbMarca.TabIndex = 4
        Me.cbMarca.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cbMarca.ToolTipText = ""
        Me.cbMarca.UsarHistorico = False
        Me.cbMarca.ValueCol = 0
        Me.cbMarca.ValueMember = ""
        '
        'cbChassi
        '
        Me.cbChassi.AceitaAsterisco = False
        Me.cbChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbChassi.LabelText = "Chassi:"
        Me.cbChassi.LeftControl = 70
        Me.cbChassi.Location = New System.Drawing.Point(235, 29)
        Me.cbChassi.Name = "cbChassi"
        Me.cbChassi.ReadOnly = False
        Me.cbChassi.Size = New System.Drawing.Size(244, 21)
        Me.cbChassi.TabIndex = 2
        Me.cbChassi.Tipo = NorteNix.Controls.TipoDigitacao.Maiusculas
        Me.cbChassi.ToolTipText = ""
        '
        'cbPlaca
        '
        Me.cbPlaca.Estrangeira = False
        Me.cbPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.cbPlaca.LabelText = "Placa:"
        Me.cbPlaca.LeftControl = 90
        Me.cbPlaca.Location = New System.Drawing.Point(17, 29)
        Me.cbPlaca.Name = "cbPlaca"
        Me.cbPlaca.ReadOnly = False
        Me.cbPlaca.Size = New System.Drawing.Size(195, 21)
        Me.cbPlaca.TabIndex = 1
        Me.cbPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Maiusculas
        Me.cbPlaca.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Up75
        Me.prOk.Location = New System.Drawing.Point(302, 302)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 3
        Me.prOk.ToolTipText = ""
        '
        'FrmVeiculo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 337)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.gbxVeiculo)
        Me.MaximizeBox = False
        Me.Name = "FrmVeiculo"
        Me.Text = "Novo Veículo"
        Me.gbxVeiculo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents cbChassi As NorteNix.Controls.Veiculos.VeiChassi
    Friend WithEvents cbPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents cbMarca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbModelo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtRenavam As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtAnoFabricacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtAnoModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents CbCor As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCor As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObservacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtPlaca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtTipo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtChassi As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbAutorizado As NorteNix.Controls.Gerais.prCombo
End Class
