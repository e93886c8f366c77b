Namespace Util.Forms.SCA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEquipto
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
        Me.plnBotoes = New System.Windows.Forms.Panel
        Me.btnOK = New NorteNix.Controls.Gerais.prButton
        Me.btnAplicar = New NorteNix.Controls.Gerais.prButton
        Me.btnAjuda = New NorteNix.Controls.Gerais.prButton
        Me.btnCancelar = New NorteNix.Controls.Gerais.prButton
        Me.pnlCamposControle = New System.Windows.Forms.GroupBox
        Me.txtDataAlteracao = New NorteNix.Controls.Gerais.prMask
        Me.txtOperadorAlt = New NorteNix.Controls.Gerais.prMask
        Me.txtDataIncluisao = New NorteNix.Controls.Gerais.prMask
        Me.txtOperadorInc = New NorteNix.Controls.Gerais.prMask
        Me.tabControlEquipto = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtIMEI = New NorteNix.Controls.Gerais.prMask
        Me.txtModelo = New NorteNix.Controls.Gerais.prMask
        Me.txtDescricao = New NorteNix.Controls.Gerais.prMask
        Me.txtCliente = New NorteNix.Controls.Gerais.prMask
        Me.cmbTipo = New NorteNix.Controls.Gerais.prCombo
        Me.plnBotoes.SuspendLayout()
        Me.pnlCamposControle.SuspendLayout()
        Me.tabControlEquipto.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'plnBotoes
        '
        Me.plnBotoes.Controls.Add(Me.btnOK)
        Me.plnBotoes.Controls.Add(Me.btnAplicar)
        Me.plnBotoes.Controls.Add(Me.btnAjuda)
        Me.plnBotoes.Controls.Add(Me.btnCancelar)
        Me.plnBotoes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plnBotoes.Location = New System.Drawing.Point(0, 253)
        Me.plnBotoes.Name = "plnBotoes"
        Me.plnBotoes.Size = New System.Drawing.Size(535, 31)
        Me.plnBotoes.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnOK.Image = Nothing
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOK.Location = New System.Drawing.Point(210, 5)
        Me.btnOK.LockFormOnClick = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Ok"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOK.ToolTipText = ""
        '
        'btnAplicar
        '
        Me.btnAplicar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAplicar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAplicar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAplicar.Image = Nothing
        Me.btnAplicar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAplicar.Location = New System.Drawing.Point(292, 5)
        Me.btnAplicar.LockFormOnClick = False
        Me.btnAplicar.Name = "btnAplicar"
        Me.btnAplicar.Size = New System.Drawing.Size(75, 23)
        Me.btnAplicar.TabIndex = 1
        Me.btnAplicar.Text = "Aplicar"
        Me.btnAplicar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAplicar.ToolTipText = ""
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAjuda.Image = Nothing
        Me.btnAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.Location = New System.Drawing.Point(457, 5)
        Me.btnAjuda.LockFormOnClick = False
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 23)
        Me.btnAjuda.TabIndex = 3
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.ToolTipText = ""
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(375, 5)
        Me.btnCancelar.LockFormOnClick = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.ToolTipText = ""
        '
        'pnlCamposControle
        '
        Me.pnlCamposControle.Controls.Add(Me.txtDataAlteracao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorAlt)
        Me.pnlCamposControle.Controls.Add(Me.txtDataIncluisao)
        Me.pnlCamposControle.Controls.Add(Me.txtOperadorInc)
        Me.pnlCamposControle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCamposControle.Location = New System.Drawing.Point(0, 179)
        Me.pnlCamposControle.Name = "pnlCamposControle"
        Me.pnlCamposControle.Size = New System.Drawing.Size(535, 74)
        Me.pnlCamposControle.TabIndex = 1
        Me.pnlCamposControle.TabStop = False
        Me.pnlCamposControle.Text = "Campos de Controle"
        '
        'txtDataAlteracao
        '
        Me.txtDataAlteracao.AcceptsReturn = False
        Me.txtDataAlteracao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataAlteracao.CaracteresAceitos = ""
        Me.txtDataAlteracao.CaracteresNaoAceitos = ""
        Me.txtDataAlteracao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataAlteracao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataAlteracao.LabelText = "Data Alteração:"
        Me.txtDataAlteracao.LeftControl = 100
        Me.txtDataAlteracao.Location = New System.Drawing.Point(269, 45)
        Me.txtDataAlteracao.Mask = ""
        Me.txtDataAlteracao.MaxLength = 0
        Me.txtDataAlteracao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataAlteracao.Multiline = False
        Me.txtDataAlteracao.Name = "txtDataAlteracao"
        Me.txtDataAlteracao.NoBorderReadOnly = True
        Me.txtDataAlteracao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataAlteracao.ReadOnly = True
        Me.txtDataAlteracao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataAlteracao.SelTextNoFoco = False
        Me.txtDataAlteracao.Size = New System.Drawing.Size(263, 20)
        Me.txtDataAlteracao.SomenteMaiusculas = True
        Me.txtDataAlteracao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataAlteracao.TabIndex = 3
        Me.txtDataAlteracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataAlteracao.TextMask = ""
        Me.txtDataAlteracao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDataAlteracao.ToolTipText = ""
        '
        'txtOperadorAlt
        '
        Me.txtOperadorAlt.AcceptsReturn = False
        Me.txtOperadorAlt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorAlt.CaracteresAceitos = ""
        Me.txtOperadorAlt.CaracteresNaoAceitos = ""
        Me.txtOperadorAlt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperadorAlt.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.LabelText = "Operador Alteração:"
        Me.txtOperadorAlt.LeftControl = 100
        Me.txtOperadorAlt.Location = New System.Drawing.Point(269, 19)
        Me.txtOperadorAlt.Mask = ""
        Me.txtOperadorAlt.MaxLength = 0
        Me.txtOperadorAlt.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorAlt.Multiline = False
        Me.txtOperadorAlt.Name = "txtOperadorAlt"
        Me.txtOperadorAlt.NoBorderReadOnly = True
        Me.txtOperadorAlt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperadorAlt.ReadOnly = True
        Me.txtOperadorAlt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorAlt.SelTextNoFoco = False
        Me.txtOperadorAlt.Size = New System.Drawing.Size(263, 20)
        Me.txtOperadorAlt.SomenteMaiusculas = True
        Me.txtOperadorAlt.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtOperadorAlt.TabIndex = 2
        Me.txtOperadorAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorAlt.TextMask = ""
        Me.txtOperadorAlt.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtOperadorAlt.ToolTipText = ""
        '
        'txtDataIncluisao
        '
        Me.txtDataIncluisao.AcceptsReturn = False
        Me.txtDataIncluisao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataIncluisao.CaracteresAceitos = ""
        Me.txtDataIncluisao.CaracteresNaoAceitos = ""
        Me.txtDataIncluisao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataIncluisao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataIncluisao.LabelText = "Data Inclusão:"
        Me.txtDataIncluisao.LeftControl = 100
        Me.txtDataIncluisao.Location = New System.Drawing.Point(13, 46)
        Me.txtDataIncluisao.Mask = ""
        Me.txtDataIncluisao.MaxLength = 0
        Me.txtDataIncluisao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataIncluisao.Multiline = False
        Me.txtDataIncluisao.Name = "txtDataIncluisao"
        Me.txtDataIncluisao.NoBorderReadOnly = True
        Me.txtDataIncluisao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataIncluisao.ReadOnly = True
        Me.txtDataIncluisao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataIncluisao.SelTextNoFoco = False
        Me.txtDataIncluisao.Size = New System.Drawing.Size(252, 20)
        Me.txtDataIncluisao.SomenteMaiusculas = True
        Me.txtDataIncluisao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataIncluisao.TabIndex = 1
        Me.txtDataIncluisao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataIncluisao.TextMask = ""
        Me.txtDataIncluisao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDataIncluisao.ToolTipText = ""
        '
        'txtOperadorInc
        '
        Me.txtOperadorInc.AcceptsReturn = False
        Me.txtOperadorInc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtOperadorInc.CaracteresAceitos = ""
        Me.txtOperadorInc.CaracteresNaoAceitos = ""
        Me.txtOperadorInc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtOperadorInc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorInc.LabelText = "Operador Inclusão:"
        Me.txtOperadorInc.LeftControl = 100
        Me.txtOperadorInc.Location = New System.Drawing.Point(13, 20)
        Me.txtOperadorInc.Mask = ""
        Me.txtOperadorInc.MaxLength = 0
        Me.txtOperadorInc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtOperadorInc.Multiline = False
        Me.txtOperadorInc.Name = "txtOperadorInc"
        Me.txtOperadorInc.NoBorderReadOnly = True
        Me.txtOperadorInc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOperadorInc.ReadOnly = True
        Me.txtOperadorInc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOperadorInc.SelTextNoFoco = False
        Me.txtOperadorInc.Size = New System.Drawing.Size(252, 20)
        Me.txtOperadorInc.SomenteMaiusculas = True
        Me.txtOperadorInc.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtOperadorInc.TabIndex = 0
        Me.txtOperadorInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtOperadorInc.TextMask = ""
        Me.txtOperadorInc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtOperadorInc.ToolTipText = ""
        '
        'tabControlEquipto
        '
        Me.tabControlEquipto.Controls.Add(Me.TabPage1)
        Me.tabControlEquipto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlEquipto.Location = New System.Drawing.Point(0, 0)
        Me.tabControlEquipto.Name = "tabControlEquipto"
        Me.tabControlEquipto.SelectedIndex = 0
        Me.tabControlEquipto.Size = New System.Drawing.Size(535, 179)
        Me.tabControlEquipto.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtIMEI)
        Me.TabPage1.Controls.Add(Me.txtModelo)
        Me.TabPage1.Controls.Add(Me.txtDescricao)
        Me.TabPage1.Controls.Add(Me.txtCliente)
        Me.TabPage1.Controls.Add(Me.cmbTipo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(527, 153)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Geral"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtIMEI
        '
        Me.txtIMEI.AcceptsReturn = False
        Me.txtIMEI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtIMEI.CaracteresAceitos = ""
        Me.txtIMEI.CaracteresNaoAceitos = ""
        Me.txtIMEI.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtIMEI.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIMEI.LabelText = "IMEI:"
        Me.txtIMEI.LeftControl = 80
        Me.txtIMEI.Location = New System.Drawing.Point(19, 119)
        Me.txtIMEI.Mask = ""
        Me.txtIMEI.MaxLength = 15
        Me.txtIMEI.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtIMEI.Multiline = False
        Me.txtIMEI.Name = "txtIMEI"
        Me.txtIMEI.NoBorderReadOnly = False
        Me.txtIMEI.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtIMEI.ReadOnly = False
        Me.txtIMEI.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtIMEI.SelTextNoFoco = False
        Me.txtIMEI.Size = New System.Drawing.Size(326, 20)
        Me.txtIMEI.SomenteMaiusculas = True
        Me.txtIMEI.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtIMEI.TabIndex = 4
        Me.txtIMEI.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtIMEI.TextMask = ""
        Me.txtIMEI.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtIMEI.ToolTipText = ""
        '
        'txtModelo
        '
        Me.txtModelo.AcceptsReturn = False
        Me.txtModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtModelo.CaracteresAceitos = ""
        Me.txtModelo.CaracteresNaoAceitos = ""
        Me.txtModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModelo.LabelText = "Modelo:"
        Me.txtModelo.LeftControl = 80
        Me.txtModelo.Location = New System.Drawing.Point(19, 64)
        Me.txtModelo.Mask = ""
        Me.txtModelo.MaxLength = 30
        Me.txtModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtModelo.Multiline = False
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.NoBorderReadOnly = False
        Me.txtModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtModelo.ReadOnly = False
        Me.txtModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtModelo.SelTextNoFoco = False
        Me.txtModelo.Size = New System.Drawing.Size(326, 20)
        Me.txtModelo.SomenteMaiusculas = True
        Me.txtModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtModelo.TabIndex = 2
        Me.txtModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtModelo.TextMask = ""
        Me.txtModelo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtModelo.ToolTipText = ""
        '
        'txtDescricao
        '
        Me.txtDescricao.AcceptsReturn = False
        Me.txtDescricao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDescricao.CaracteresAceitos = ""
        Me.txtDescricao.CaracteresNaoAceitos = ""
        Me.txtDescricao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDescricao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.LabelText = "Descrição:"
        Me.txtDescricao.LeftControl = 80
        Me.txtDescricao.Location = New System.Drawing.Point(19, 38)
        Me.txtDescricao.Mask = ""
        Me.txtDescricao.MaxLength = 50
        Me.txtDescricao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDescricao.Multiline = False
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.NoBorderReadOnly = False
        Me.txtDescricao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDescricao.ReadOnly = False
        Me.txtDescricao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDescricao.SelTextNoFoco = False
        Me.txtDescricao.Size = New System.Drawing.Size(450, 20)
        Me.txtDescricao.SomenteMaiusculas = True
        Me.txtDescricao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDescricao.TabIndex = 1
        Me.txtDescricao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDescricao.TextMask = ""
        Me.txtDescricao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDescricao.ToolTipText = ""
        '
        'txtCliente
        '
        Me.txtCliente.AcceptsReturn = False
        Me.txtCliente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliente.CaracteresAceitos = ""
        Me.txtCliente.CaracteresNaoAceitos = ""
        Me.txtCliente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCliente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.LabelText = "Cliente:"
        Me.txtCliente.LeftControl = 80
        Me.txtCliente.Location = New System.Drawing.Point(19, 12)
        Me.txtCliente.Mask = ""
        Me.txtCliente.MaxLength = 8
        Me.txtCliente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliente.Multiline = False
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.NoBorderReadOnly = False
        Me.txtCliente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCliente.ReadOnly = True
        Me.txtCliente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliente.SelTextNoFoco = False
        Me.txtCliente.Size = New System.Drawing.Size(251, 20)
        Me.txtCliente.SomenteMaiusculas = True
        Me.txtCliente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCliente.TabIndex = 0
        Me.txtCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliente.TextMask = ""
        Me.txtCliente.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCliente.ToolTipText = ""
        '
        'cmbTipo
        '
        Me.cmbTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cmbTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cmbTipo.ColDelim = "|"
        Me.cmbTipo.DisplayMember = ""
        Me.cmbTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cmbTipo.LabelText = "Tipo:"
        Me.cmbTipo.LeftControl = 80
        Me.cmbTipo.Location = New System.Drawing.Point(19, 92)
        Me.cmbTipo.MaxLength = 0
        Me.cmbTipo.Name = "cmbTipo"
        Me.cmbTipo.NomeChaveHistorico = ""
        Me.cmbTipo.ReadOnly = False
        Me.cmbTipo.Size = New System.Drawing.Size(251, 21)
        Me.cmbTipo.SomenteMaiusculas = False
        Me.cmbTipo.Sorted = False
        Me.cmbTipo.TabIndex = 3
        Me.cmbTipo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cmbTipo.ToolTipText = ""
        Me.cmbTipo.UsarHistorico = False
        Me.cmbTipo.ValueCol = 0
        Me.cmbTipo.ValueMember = ""
        '
        'FrmEquipto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 284)
        Me.Controls.Add(Me.tabControlEquipto)
        Me.Controls.Add(Me.pnlCamposControle)
        Me.Controls.Add(Me.plnBotoes)
        Me.Name = "FrmEquipto"
        Me.Text = "Equipamento"
        Me.plnBotoes.ResumeLayout(False)
        Me.pnlCamposControle.ResumeLayout(False)
        Me.tabControlEquipto.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents plnBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnOK As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAplicar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAjuda As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnCancelar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents pnlCamposControle As System.Windows.Forms.GroupBox
    Public WithEvents tabControlEquipto As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Protected Friend WithEvents txtIMEI As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents txtModelo As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents txtDescricao As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents txtCliente As NorteNix.Controls.Gerais.prMask
    Protected Friend WithEvents cmbTipo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtOperadorInc As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataAlteracao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtOperadorAlt As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDataIncluisao As NorteNix.Controls.Gerais.prMask
End Class
End Namespace
