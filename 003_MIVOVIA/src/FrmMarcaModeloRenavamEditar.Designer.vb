<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMarcaModeloRenavamEditar
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMarcaModeloRenavamEditar))
        Me.prMarcaModelo = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.pnlModeloGenerico = New System.Windows.Forms.Panel()
        Me.cbModeloGenerico = New NorteNix.Controls.Gerais.prCombo()
        Me.btnLimparModeloGenerico = New NorteNix.Controls.Gerais.prButton()
        Me.btnEditarModeloGenerico = New NorteNix.Controls.Gerais.prButton()
        Me.btnNovoModeloGenerico = New NorteNix.Controls.Gerais.prButton()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.pnlModeloGenerico.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 99)
        Me.pnlRodape.Size = New System.Drawing.Size(541, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.pnlModeloGenerico)
        Me.pnlForm.Controls.Add(Me.prMarcaModelo)
        Me.pnlForm.Size = New System.Drawing.Size(541, 38)
        Me.pnlForm.TabIndex = 0
        '
        'prMarcaModelo
        '
        Me.prMarcaModelo.AcceptsReturn = False
        Me.prMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMarcaModelo.CaracteresAceitos = ""
        Me.prMarcaModelo.CaracteresNaoAceitos = "'"""
        Me.prMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prMarcaModelo.LabelText = "Nome Marca:"
        Me.prMarcaModelo.LeftControl = 150
        Me.prMarcaModelo.Location = New System.Drawing.Point(12, 12)
        Me.prMarcaModelo.Mask = ""
        Me.prMarcaModelo.MaxLength = 100
        Me.prMarcaModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMarcaModelo.Multiline = False
        Me.prMarcaModelo.Name = "prMarcaModelo"
        Me.prMarcaModelo.NoBorderReadOnly = False
        Me.prMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prMarcaModelo.ReadOnly = False
        Me.prMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMarcaModelo.SelTextNoFoco = False
        Me.prMarcaModelo.Size = New System.Drawing.Size(511, 20)
        Me.prMarcaModelo.SomenteMaiusculas = True
        Me.prMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prMarcaModelo.TabIndex = 1
        Me.prMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prMarcaModelo.TextMask = ""
        Me.prMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.VARCHAR
        Me.prMarcaModelo.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.p75
        Me.prOk.Location = New System.Drawing.Point(291, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 0
        Me.prOk.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'pnlModeloGenerico
        '
        Me.pnlModeloGenerico.Controls.Add(Me.btnLimparModeloGenerico)
        Me.pnlModeloGenerico.Controls.Add(Me.btnEditarModeloGenerico)
        Me.pnlModeloGenerico.Controls.Add(Me.btnNovoModeloGenerico)
        Me.pnlModeloGenerico.Controls.Add(Me.cbModeloGenerico)
        Me.pnlModeloGenerico.Location = New System.Drawing.Point(0, 38)
        Me.pnlModeloGenerico.Name = "pnlModeloGenerico"
        Me.pnlModeloGenerico.Size = New System.Drawing.Size(541, 35)
        Me.pnlModeloGenerico.TabIndex = 2
        Me.pnlModeloGenerico.Visible = False
        '
        'cbModeloGenerico
        '
        Me.cbModeloGenerico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbModeloGenerico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbModeloGenerico.ColDelim = ";"
        Me.cbModeloGenerico.DisplayMember = ""
        Me.cbModeloGenerico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbModeloGenerico.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbModeloGenerico.LabelText = "Modelo Genérico:"
        Me.cbModeloGenerico.LeftControl = 150
        Me.cbModeloGenerico.Location = New System.Drawing.Point(12, 4)
        Me.cbModeloGenerico.MaxLength = 0
        Me.cbModeloGenerico.Name = "cbModeloGenerico"
        Me.cbModeloGenerico.NomeChaveHistorico = ""
        Me.cbModeloGenerico.ReadOnly = False
        Me.cbModeloGenerico.Size = New System.Drawing.Size(433, 21)
        Me.cbModeloGenerico.SomenteMaiusculas = False
        Me.cbModeloGenerico.Sorted = False
        Me.cbModeloGenerico.TabIndex = 0
        Me.cbModeloGenerico.Tipo = NorteNix.Controls.TipoDigitacao.LISTA
        Me.cbModeloGenerico.ToolTipText = ""
        Me.cbModeloGenerico.UsarHistorico = False
        Me.cbModeloGenerico.ValueCol = 0
        Me.cbModeloGenerico.ValueMember = ""
        '
        'btnLimparModeloGenerico
        '
        Me.btnLimparModeloGenerico.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnLimparModeloGenerico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimparModeloGenerico.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimparModeloGenerico.Image = CType(resources.GetObject("btnLimparModeloGenerico.Image"), System.Drawing.Image)
        Me.btnLimparModeloGenerico.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparModeloGenerico.Location = New System.Drawing.Point(499, 3)
        Me.btnLimparModeloGenerico.LockFormOnClick = False
        Me.btnLimparModeloGenerico.Name = "btnLimparModeloGenerico"
        Me.btnLimparModeloGenerico.Size = New System.Drawing.Size(24, 23)
        Me.btnLimparModeloGenerico.TabIndex = 6
        Me.btnLimparModeloGenerico.TabStop = False
        Me.btnLimparModeloGenerico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimparModeloGenerico.ToolTipText = "Limpar"
        '
        'btnEditarModeloGenerico
        '
        Me.btnEditarModeloGenerico.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnEditarModeloGenerico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEditarModeloGenerico.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnEditarModeloGenerico.Image = CType(resources.GetObject("btnEditarModeloGenerico.Image"), System.Drawing.Image)
        Me.btnEditarModeloGenerico.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarModeloGenerico.Location = New System.Drawing.Point(475, 3)
        Me.btnEditarModeloGenerico.LockFormOnClick = False
        Me.btnEditarModeloGenerico.Name = "btnEditarModeloGenerico"
        Me.btnEditarModeloGenerico.Size = New System.Drawing.Size(24, 23)
        Me.btnEditarModeloGenerico.TabIndex = 5
        Me.btnEditarModeloGenerico.TabStop = False
        Me.btnEditarModeloGenerico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditarModeloGenerico.ToolTipText = "Editar"
        '
        'btnNovoModeloGenerico
        '
        Me.btnNovoModeloGenerico.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNovoModeloGenerico.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNovoModeloGenerico.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNovoModeloGenerico.Image = CType(resources.GetObject("btnNovoModeloGenerico.Image"), System.Drawing.Image)
        Me.btnNovoModeloGenerico.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovoModeloGenerico.Location = New System.Drawing.Point(451, 3)
        Me.btnNovoModeloGenerico.LockFormOnClick = False
        Me.btnNovoModeloGenerico.Name = "btnNovoModeloGenerico"
        Me.btnNovoModeloGenerico.Size = New System.Drawing.Size(24, 23)
        Me.btnNovoModeloGenerico.TabIndex = 4
        Me.btnNovoModeloGenerico.TabStop = False
        Me.btnNovoModeloGenerico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNovoModeloGenerico.ToolTipText = "Novo"
        '
        'FrmMarcaModeloRenavamEditar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(541, 128)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMarcaModeloRenavamEditar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlModeloGenerico.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prMarcaModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents pnlModeloGenerico As System.Windows.Forms.Panel
    Friend WithEvents cbModeloGenerico As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents btnLimparModeloGenerico As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnEditarModeloGenerico As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnNovoModeloGenerico As NorteNix.Controls.Gerais.prButton
End Class
