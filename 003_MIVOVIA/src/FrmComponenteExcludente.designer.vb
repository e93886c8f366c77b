<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmComponenteExcludente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmComponenteExcludente))
        Me.lstComponentes = New System.Windows.Forms.ListBox
        Me.gbComponentes = New System.Windows.Forms.GroupBox
        Me.lstExcludentes = New System.Windows.Forms.ListBox
        Me.gbExcludentes = New System.Windows.Forms.GroupBox
        Me.btnAdicionarTodos = New NorteNix.Controls.Gerais.prButton
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnRemoverTodos = New NorteNix.Controls.Gerais.prButton
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask
        Me.gbComponentes.SuspendLayout()
        Me.gbExcludentes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstComponentes
        '
        Me.lstComponentes.DisplayMember = "nomeComponente"
        Me.lstComponentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstComponentes.FormattingEnabled = True
        Me.lstComponentes.Location = New System.Drawing.Point(3, 16)
        Me.lstComponentes.Name = "lstComponentes"
        Me.lstComponentes.Size = New System.Drawing.Size(289, 355)
        Me.lstComponentes.Sorted = True
        Me.lstComponentes.TabIndex = 0
        Me.lstComponentes.ValueMember = "nroIntComponente"
        '
        'gbComponentes
        '
        Me.gbComponentes.Controls.Add(Me.lstComponentes)
        Me.gbComponentes.Location = New System.Drawing.Point(12, 43)
        Me.gbComponentes.Name = "gbComponentes"
        Me.gbComponentes.Size = New System.Drawing.Size(295, 383)
        Me.gbComponentes.TabIndex = 1126
        Me.gbComponentes.TabStop = False
        Me.gbComponentes.Text = "Componentes"
        '
        'lstExcludentes
        '
        Me.lstExcludentes.DisplayMember = "nomeComponente"
        Me.lstExcludentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstExcludentes.FormattingEnabled = True
        Me.lstExcludentes.Location = New System.Drawing.Point(3, 16)
        Me.lstExcludentes.Name = "lstExcludentes"
        Me.lstExcludentes.Size = New System.Drawing.Size(289, 355)
        Me.lstExcludentes.Sorted = True
        Me.lstExcludentes.TabIndex = 0
        Me.lstExcludentes.ValueMember = "nroIntComponente"
        '
        'gbExcludentes
        '
        Me.gbExcludentes.Controls.Add(Me.lstExcludentes)
        Me.gbExcludentes.Location = New System.Drawing.Point(352, 44)
        Me.gbExcludentes.Name = "gbExcludentes"
        Me.gbExcludentes.Size = New System.Drawing.Size(295, 382)
        Me.gbExcludentes.TabIndex = 1127
        Me.gbExcludentes.TabStop = False
        Me.gbExcludentes.Text = "Excludentes"
        '
        'btnAdicionarTodos
        '
        Me.btnAdicionarTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionarTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionarTodos.Image = CType(resources.GetObject("btnAdicionarTodos.Image"), System.Drawing.Image)
        Me.btnAdicionarTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarTodos.Location = New System.Drawing.Point(319, 171)
        Me.btnAdicionarTodos.LockFormOnClick = False
        Me.btnAdicionarTodos.Name = "btnAdicionarTodos"
        Me.btnAdicionarTodos.Size = New System.Drawing.Size(22, 22)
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
        Me.btnAdicionar.Location = New System.Drawing.Point(319, 199)
        Me.btnAdicionar.LockFormOnClick = False
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(22, 22)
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
        Me.btnRemover.Location = New System.Drawing.Point(319, 237)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(22, 22)
        Me.btnRemover.TabIndex = 1130
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        Me.btnRemover.Visible = False
        '
        'btnRemoverTodos
        '
        Me.btnRemoverTodos.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemoverTodos.Enabled = False
        Me.btnRemoverTodos.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemoverTodos.Image = CType(resources.GetObject("btnRemoverTodos.Image"), System.Drawing.Image)
        Me.btnRemoverTodos.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.Location = New System.Drawing.Point(319, 265)
        Me.btnRemoverTodos.LockFormOnClick = False
        Me.btnRemoverTodos.Name = "btnRemoverTodos"
        Me.btnRemoverTodos.Size = New System.Drawing.Size(22, 22)
        Me.btnRemoverTodos.TabIndex = 1131
        Me.btnRemoverTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemoverTodos.ToolTipText = ""
        Me.btnRemoverTodos.Visible = False
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Cancelar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Padrao
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(660, 13)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = True
        Me.PrOkCancelarAjuda.OKText = "Salvar"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 1132
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'txtComponente
        '
        Me.txtComponente.AcceptsReturn = False
        Me.txtComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponente.CaracteresAceitos = ""
        Me.txtComponente.CaracteresNaoAceitos = ""
        Me.txtComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.LabelText = "Componente:"
        Me.txtComponente.LeftControl = 70
        Me.txtComponente.Location = New System.Drawing.Point(15, 13)
        Me.txtComponente.Mask = ""
        Me.txtComponente.MaxLength = 0
        Me.txtComponente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponente.Multiline = False
        Me.txtComponente.Name = "txtComponente"
        Me.txtComponente.NoBorderReadOnly = True
        Me.txtComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponente.ReadOnly = True
        Me.txtComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponente.SelTextNoFoco = False
        Me.txtComponente.Size = New System.Drawing.Size(280, 20)
        Me.txtComponente.SomenteMaiusculas = True
        Me.txtComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Inativa
        Me.txtComponente.TabIndex = 1134
        Me.txtComponente.TabStop = False
        Me.txtComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.TextMask = ""
        Me.txtComponente.Tipo = NorteNix.Controls.TipoDigitacao.Normal
        Me.txtComponente.ToolTipText = ""
        '
        'FrmComponenteExcludente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(747, 438)
        Me.Controls.Add(Me.txtComponente)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.btnAdicionarTodos)
        Me.Controls.Add(Me.btnAdicionar)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnRemoverTodos)
        Me.Controls.Add(Me.gbExcludentes)
        Me.Controls.Add(Me.gbComponentes)
        Me.MaximizeBox = False
        Me.Name = "FrmComponenteExcludente"
        Me.Text = "Lista Componentes Excludentes"
        Me.gbComponentes.ResumeLayout(False)
        Me.gbExcludentes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstComponentes As System.Windows.Forms.ListBox
    Friend WithEvents gbComponentes As System.Windows.Forms.GroupBox
    Friend WithEvents lstExcludentes As System.Windows.Forms.ListBox
    Friend WithEvents gbExcludentes As System.Windows.Forms.GroupBox
    Friend WithEvents btnAdicionarTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemoverTodos As NorteNix.Controls.Gerais.prButton
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
End Class
