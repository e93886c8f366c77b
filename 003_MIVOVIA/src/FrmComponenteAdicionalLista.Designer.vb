<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteAdicionalLista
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponenteAdicionalLista))
        Me.cboPeca = New NorteNix.Controls.Gerais.prCombo
        Me.lstTiposVeiculoNaoComponentizado = New System.Windows.Forms.ListBox
        Me.gboxTiposVeiculo = New System.Windows.Forms.GroupBox
        Me.lstTiposVeiculoComponentizado = New System.Windows.Forms.ListBox
        Me.gboxTiposSelecionados = New System.Windows.Forms.GroupBox
        Me.btnAdicionarTodos = New NorteNix.Controls.Gerais.prButton
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnRemoverTodos = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvar = New System.Windows.Forms.Button
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.cboOriginaria = New NorteNix.Controls.Gerais.prCombo
        Me.gboxTiposVeiculo.SuspendLayout()
        Me.gboxTiposSelecionados.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboPeca
        '
        Me.cboPeca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPeca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPeca.ColDelim = ";"
        Me.cboPeca.DisplayMember = ""
        Me.cboPeca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboPeca.LabelText = "Nome Peça:"
        Me.cboPeca.LeftControl = 88
        Me.cboPeca.Location = New System.Drawing.Point(16, 15)
        Me.cboPeca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cboPeca.MaxLength = 0
        Me.cboPeca.Name = "cboPeca"
        Me.cboPeca.NomeChaveHistorico = ""
        Me.cboPeca.ReadOnly = False
        Me.cboPeca.Size = New System.Drawing.Size(336, 24)
        Me.cboPeca.SomenteMaiusculas = False
        Me.cboPeca.Sorted = True
        Me.cboPeca.TabIndex = 1125
        Me.cboPeca.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
        Me.cboPeca.ToolTipText = ""
        Me.cboPeca.UsarHistorico = False
        Me.cboPeca.ValueCol = 0
        Me.cboPeca.ValueMember = ""
        '
        'lstTiposVeiculoNaoComponentizado
        '
        Me.lstTiposVeiculoNaoComponentizado.DisplayMember = "txtAbreviatura"
        Me.lstTiposVeiculoNaoComponentizado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTiposVeiculoNaoComponentizado.FormattingEnabled = True
        Me.lstTiposVeiculoNaoComponentizado.ItemHeight = 16
        Me.lstTiposVeiculoNaoComponentizado.Location = New System.Drawing.Point(4, 19)
        Me.lstTiposVeiculoNaoComponentizado.Margin = New System.Windows.Forms.Padding(4)
        Me.lstTiposVeiculoNaoComponentizado.Name = "lstTiposVeiculoNaoComponentizado"
        Me.lstTiposVeiculoNaoComponentizado.Size = New System.Drawing.Size(332, 384)
        Me.lstTiposVeiculoNaoComponentizado.Sorted = True
        Me.lstTiposVeiculoNaoComponentizado.TabIndex = 0
        Me.lstTiposVeiculoNaoComponentizado.ValueMember = "codTipoVeiculo"
        '
        'gboxTiposVeiculo
        '
        Me.gboxTiposVeiculo.Controls.Add(Me.lstTiposVeiculoNaoComponentizado)
        Me.gboxTiposVeiculo.Location = New System.Drawing.Point(16, 53)
        Me.gboxTiposVeiculo.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxTiposVeiculo.Name = "gboxTiposVeiculo"
        Me.gboxTiposVeiculo.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxTiposVeiculo.Size = New System.Drawing.Size(340, 407)
        Me.gboxTiposVeiculo.TabIndex = 1126
        Me.gboxTiposVeiculo.TabStop = False
        Me.gboxTiposVeiculo.Text = "Tipos Favoritos de Veículo"
        '
        'lstTiposVeiculoComponentizado
        '
        Me.lstTiposVeiculoComponentizado.DisplayMember = "txtAbreviatura"
        Me.lstTiposVeiculoComponentizado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstTiposVeiculoComponentizado.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstTiposVeiculoComponentizado.FormattingEnabled = True
        Me.lstTiposVeiculoComponentizado.ItemHeight = 16
        Me.lstTiposVeiculoComponentizado.Location = New System.Drawing.Point(4, 19)
        Me.lstTiposVeiculoComponentizado.Margin = New System.Windows.Forms.Padding(4)
        Me.lstTiposVeiculoComponentizado.Name = "lstTiposVeiculoComponentizado"
        Me.lstTiposVeiculoComponentizado.Size = New System.Drawing.Size(332, 383)
        Me.lstTiposVeiculoComponentizado.Sorted = True
        Me.lstTiposVeiculoComponentizado.TabIndex = 0
        Me.lstTiposVeiculoComponentizado.ValueMember = "codTipoVeiculo"
        '
        'gboxTiposSelecionados
        '
        Me.gboxTiposSelecionados.Controls.Add(Me.lstTiposVeiculoComponentizado)
        Me.gboxTiposSelecionados.Location = New System.Drawing.Point(401, 53)
        Me.gboxTiposSelecionados.Margin = New System.Windows.Forms.Padding(4)
        Me.gboxTiposSelecionados.Name = "gboxTiposSelecionados"
        Me.gboxTiposSelecionados.Padding = New System.Windows.Forms.Padding(4)
        Me.gboxTiposSelecionados.Size = New System.Drawing.Size(340, 406)
        Me.gboxTiposSelecionados.TabIndex = 1127
        Me.gboxTiposSelecionados.TabStop = False
        Me.gboxTiposSelecionados.Text = "Tipos de Veículo Selecionados"
        '
        'btnAdicionarTodos
        '
        Me.btnAdicionarTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionarTodos.Image = CType(resources.GetObject("btnAdicionarTodos.Image"), System.Drawing.Image)
        Me.btnAdicionarTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.Location = New System.Drawing.Point(364, 171)
        Me.btnAdicionarTodos.LockFormOnClick = False
        Me.btnAdicionarTodos.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnAdicionarTodos.Name = "btnAdicionarTodos"
        Me.btnAdicionarTodos.Size = New System.Drawing.Size(29, 27)
        Me.btnAdicionarTodos.TabIndex = 1128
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
        Me.btnAdicionar.Location = New System.Drawing.Point(364, 206)
        Me.btnAdicionar.LockFormOnClick = False
        Me.btnAdicionar.Margin = New System.Windows.Forms.Padding(8, 6, 8, 6)
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(29, 27)
        Me.btnAdicionar.TabIndex = 1129
        Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.Enabled = False
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = CType(resources.GetObject("btnRemover.Image"), System.Drawing.Image)
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(364, 252)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(29, 27)
        Me.btnRemover.TabIndex = 1130
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnRemoverTodos
        '
        Me.btnRemoverTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemoverTodos.Enabled = False
        Me.btnRemoverTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemoverTodos.Image = CType(resources.GetObject("btnRemoverTodos.Image"), System.Drawing.Image)
        Me.btnRemoverTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.Location = New System.Drawing.Point(364, 287)
        Me.btnRemoverTodos.LockFormOnClick = False
        Me.btnRemoverTodos.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.btnRemoverTodos.Name = "btnRemoverTodos"
        Me.btnRemoverTodos.Size = New System.Drawing.Size(29, 27)
        Me.btnRemoverTodos.TabIndex = 1131
        Me.btnRemoverTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.Location = New System.Drawing.Point(759, 122)
        Me.btnSalvar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(100, 28)
        Me.btnSalvar.TabIndex = 1133
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.UseVisualStyleBackColor = True
        Me.btnSalvar.Visible = False
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.BotoesNormais
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(759, 15)
        Me.PrOkCancelarAjuda.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 96)
        Me.PrOkCancelarAjuda.TabIndex = 1132
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'cboOriginaria
        '
        Me.cboOriginaria.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOriginaria.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOriginaria.ColDelim = ";"
        Me.cboOriginaria.DisplayMember = ""
        Me.cboOriginaria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOriginaria.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboOriginaria.LabelText = "Peça Origem:"
        Me.cboOriginaria.LeftControl = 95
        Me.cboOriginaria.Location = New System.Drawing.Point(401, 15)
        Me.cboOriginaria.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cboOriginaria.MaxLength = 0
        Me.cboOriginaria.Name = "cboOriginaria"
        Me.cboOriginaria.NomeChaveHistorico = ""
        Me.cboOriginaria.ReadOnly = False
        Me.cboOriginaria.Size = New System.Drawing.Size(336, 24)
        Me.cboOriginaria.SomenteMaiusculas = False
        Me.cboOriginaria.Sorted = True
        Me.cboOriginaria.TabIndex = 1134
        Me.cboOriginaria.Tipo = NorteNix.Controls.TipoDigitacao.Nenhum
        Me.cboOriginaria.ToolTipText = ""
        Me.cboOriginaria.UsarHistorico = False
        Me.cboOriginaria.ValueCol = 0
        Me.cboOriginaria.ValueMember = ""
        '
        'FrmComponenteAdicionalLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(875, 473)
        Me.Controls.Add(Me.cboOriginaria)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.btnAdicionarTodos)
        Me.Controls.Add(Me.btnAdicionar)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnRemoverTodos)
        Me.Controls.Add(Me.gboxTiposSelecionados)
        Me.Controls.Add(Me.gboxTiposVeiculo)
        Me.Controls.Add(Me.cboPeca)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(890, 508)
        Me.Name = "FrmComponenteAdicionalLista"
        Me.Text = "Lista Componentes Adicionais"
        Me.gboxTiposVeiculo.ResumeLayout(False)
        Me.gboxTiposSelecionados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboPeca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents lstTiposVeiculoNaoComponentizado As System.Windows.Forms.ListBox
    Friend WithEvents gboxTiposVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents lstTiposVeiculoComponentizado As System.Windows.Forms.ListBox
    Friend WithEvents gboxTiposSelecionados As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdicionarTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemoverTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents cboOriginaria As NorteNix.Controls.Gerais.prCombo

End Class
