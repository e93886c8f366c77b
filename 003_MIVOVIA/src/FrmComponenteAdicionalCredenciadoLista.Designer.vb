<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteAdicionalCredenciadoLista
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponenteAdicionalCredenciadoLista))
        Me.btnRemoverTodos = New NorteNix.Controls.Gerais.prButton()
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton()
        Me.btnAdicionarTodos = New NorteNix.Controls.Gerais.prButton()
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton()
        Me.gboxTiposVeiculo = New System.Windows.Forms.GroupBox()
        Me.lstTiposVeiculo = New System.Windows.Forms.ListBox()
        Me.gboxTiposSelecionados = New System.Windows.Forms.GroupBox()
        Me.lstTiposSelecionados = New System.Windows.Forms.ListBox()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlCredenciado = New System.Windows.Forms.Panel()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.cboPeca = New NorteNix.Controls.Gerais.prCombo()
        Me.pnlTipoVeiculo = New System.Windows.Forms.Panel()
        Me.pnlPecas = New System.Windows.Forms.Panel()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.gboxTiposVeiculo.SuspendLayout()
        Me.gboxTiposSelecionados.SuspendLayout()
        Me.pnlCredenciado.SuspendLayout()
        Me.pnlTipoVeiculo.SuspendLayout()
        Me.pnlPecas.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRemoverTodos
        '
        Me.btnRemoverTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemoverTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemoverTodos.Image = CType(resources.GetObject("btnRemoverTodos.Image"), System.Drawing.Image)
        Me.btnRemoverTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.Location = New System.Drawing.Point(261, 211)
        Me.btnRemoverTodos.LockFormOnClick = False
        Me.btnRemoverTodos.Name = "btnRemoverTodos"
        Me.btnRemoverTodos.Size = New System.Drawing.Size(22, 22)
        Me.btnRemoverTodos.TabIndex = 10
        Me.btnRemoverTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = CType(resources.GetObject("btnRemover.Image"), System.Drawing.Image)
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(261, 183)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(22, 22)
        Me.btnRemover.TabIndex = 9
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnAdicionarTodos
        '
        Me.btnAdicionarTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionarTodos.Image = CType(resources.GetObject("btnAdicionarTodos.Image"), System.Drawing.Image)
        Me.btnAdicionarTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.Location = New System.Drawing.Point(261, 117)
        Me.btnAdicionarTodos.LockFormOnClick = False
        Me.btnAdicionarTodos.Name = "btnAdicionarTodos"
        Me.btnAdicionarTodos.Size = New System.Drawing.Size(22, 22)
        Me.btnAdicionarTodos.TabIndex = 7
        Me.btnAdicionarTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.ToolTipText = ""
        '
        'btnAdicionar
        '
        Me.btnAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdicionar.Image = CType(resources.GetObject("btnAdicionar.Image"), System.Drawing.Image)
        Me.btnAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.Location = New System.Drawing.Point(261, 145)
        Me.btnAdicionar.LockFormOnClick = False
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(22, 22)
        Me.btnAdicionar.TabIndex = 8
        Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.ToolTipText = ""
        '
        'gboxTiposVeiculo
        '
        Me.gboxTiposVeiculo.Controls.Add(Me.lstTiposVeiculo)
        Me.gboxTiposVeiculo.Location = New System.Drawing.Point(0, 12)
        Me.gboxTiposVeiculo.Name = "gboxTiposVeiculo"
        Me.gboxTiposVeiculo.Size = New System.Drawing.Size(255, 331)
        Me.gboxTiposVeiculo.TabIndex = 6
        Me.gboxTiposVeiculo.TabStop = False
        Me.gboxTiposVeiculo.Text = "Tipos Favoritos de Veículo"
        '
        'lstTiposVeiculo
        '
        Me.lstTiposVeiculo.DisplayMember = "txtAbreviatura"
        Me.lstTiposVeiculo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTiposVeiculo.FormattingEnabled = True
        Me.lstTiposVeiculo.Location = New System.Drawing.Point(3, 16)
        Me.lstTiposVeiculo.Name = "lstTiposVeiculo"
        Me.lstTiposVeiculo.Size = New System.Drawing.Size(249, 312)
        Me.lstTiposVeiculo.Sorted = True
        Me.lstTiposVeiculo.TabIndex = 0
        Me.lstTiposVeiculo.ValueMember = "codTipoVeiculo"
        '
        'gboxTiposSelecionados
        '
        Me.gboxTiposSelecionados.Controls.Add(Me.lstTiposSelecionados)
        Me.gboxTiposSelecionados.Location = New System.Drawing.Point(289, 12)
        Me.gboxTiposSelecionados.Name = "gboxTiposSelecionados"
        Me.gboxTiposSelecionados.Size = New System.Drawing.Size(255, 330)
        Me.gboxTiposSelecionados.TabIndex = 11
        Me.gboxTiposSelecionados.TabStop = False
        Me.gboxTiposSelecionados.Text = "Tipos de Veículo Selecionados"
        '
        'lstTiposSelecionados
        '
        Me.lstTiposSelecionados.DisplayMember = "txtAbreviatura"
        Me.lstTiposSelecionados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTiposSelecionados.FormattingEnabled = True
        Me.lstTiposSelecionados.Location = New System.Drawing.Point(3, 16)
        Me.lstTiposSelecionados.Name = "lstTiposSelecionados"
        Me.lstTiposSelecionados.Size = New System.Drawing.Size(249, 311)
        Me.lstTiposSelecionados.Sorted = True
        Me.lstTiposSelecionados.TabIndex = 0
        Me.lstTiposSelecionados.ValueMember = "codTipoVeiculo"
        '
        'cbCredenciado
        '
        Me.cbCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciado.ColDelim = ";"
        Me.cbCredenciado.DisplayMember = ""
        Me.cbCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 90
        Me.cbCredenciado.Location = New System.Drawing.Point(0, 0)
        Me.cbCredenciado.MaxLength = 0
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.NomeChaveHistorico = ""
        Me.cbCredenciado.ReadOnly = False
        Me.cbCredenciado.Size = New System.Drawing.Size(260, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Sorted = True
        Me.cbCredenciado.TabIndex = 0
        Me.cbCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.Letras
        Me.cbCredenciado.ToolTipText = ""
        Me.cbCredenciado.UsarHistorico = False
        Me.cbCredenciado.ValueCol = 0
        Me.cbCredenciado.ValueMember = ""
        '
        'pnlCredenciado
        '
        Me.pnlCredenciado.Controls.Add(Me.cbCredenciado)
        Me.pnlCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.pnlCredenciado.Name = "pnlCredenciado"
        Me.pnlCredenciado.Size = New System.Drawing.Size(544, 22)
        Me.pnlCredenciado.TabIndex = 1121
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Grande
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(569, 10)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 1123
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'cboPeca
        '
        Me.cboPeca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPeca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPeca.ColDelim = ";"
        Me.cboPeca.DisplayMember = ""
        Me.cboPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPeca.LabelText = "Peça:"
        Me.cboPeca.LeftControl = 90
        Me.cboPeca.Location = New System.Drawing.Point(0, 2)
        Me.cboPeca.Margin = New System.Windows.Forms.Padding(5)
        Me.cboPeca.MaxLength = 0
        Me.cboPeca.Name = "cboPeca"
        Me.cboPeca.NomeChaveHistorico = ""
        Me.cboPeca.ReadOnly = False
        Me.cboPeca.Size = New System.Drawing.Size(260, 21)
        Me.cboPeca.SomenteMaiusculas = False
        Me.cboPeca.Sorted = True
        Me.cboPeca.TabIndex = 1124
        Me.cboPeca.Tipo = NorteNix.Controls.TipoDigitacao.Numeros
        Me.cboPeca.ToolTipText = ""
        Me.cboPeca.UsarHistorico = False
        Me.cboPeca.ValueCol = 0
        Me.cboPeca.ValueMember = ""
        '
        'pnlTipoVeiculo
        '
        Me.pnlTipoVeiculo.Controls.Add(Me.cboPeca)
        Me.pnlTipoVeiculo.Location = New System.Drawing.Point(12, 40)
        Me.pnlTipoVeiculo.Name = "pnlTipoVeiculo"
        Me.pnlTipoVeiculo.Size = New System.Drawing.Size(544, 24)
        Me.pnlTipoVeiculo.TabIndex = 1125
        '
        'pnlPecas
        '
        Me.pnlPecas.Controls.Add(Me.gboxTiposVeiculo)
        Me.pnlPecas.Controls.Add(Me.btnAdicionarTodos)
        Me.pnlPecas.Controls.Add(Me.gboxTiposSelecionados)
        Me.pnlPecas.Controls.Add(Me.btnAdicionar)
        Me.pnlPecas.Controls.Add(Me.btnRemover)
        Me.pnlPecas.Controls.Add(Me.btnRemoverTodos)
        Me.pnlPecas.Location = New System.Drawing.Point(12, 71)
        Me.pnlPecas.Name = "pnlPecas"
        Me.pnlPecas.Size = New System.Drawing.Size(544, 349)
        Me.pnlPecas.TabIndex = 1126
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(569, 97)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 1127
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'FrmComponenteAdicionalCredenciadoLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(656, 424)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.pnlPecas)
        Me.Controls.Add(Me.pnlTipoVeiculo)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.pnlCredenciado)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(672, 462)
        Me.Name = "FrmComponenteAdicionalCredenciadoLista"
        Me.Text = "Lista de Componentes Adicionais"
        Me.gboxTiposVeiculo.ResumeLayout(False)
        Me.gboxTiposSelecionados.ResumeLayout(False)
        Me.pnlCredenciado.ResumeLayout(False)
        Me.pnlTipoVeiculo.ResumeLayout(False)
        Me.pnlPecas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRemoverTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionarTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents gboxTiposVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents lstTiposVeiculo As System.Windows.Forms.ListBox
    Friend WithEvents gboxTiposSelecionados As System.Windows.Forms.GroupBox
    Friend WithEvents lstTiposSelecionados As System.Windows.Forms.ListBox
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlCredenciado As System.Windows.Forms.Panel
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents cboPeca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnlTipoVeiculo As System.Windows.Forms.Panel
    Friend WithEvents pnlPecas As System.Windows.Forms.Panel
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
End Class
