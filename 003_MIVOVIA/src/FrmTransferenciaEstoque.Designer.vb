<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTransferenciaEstoque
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
        Me.cbCredenciadoOrigem = New NorteNix.Controls.Gerais.prCombo()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCodigosEstoque = New System.Windows.Forms.TextBox()
        Me.pgbProgresso = New System.Windows.Forms.ProgressBar()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.bgwTransferir = New System.ComponentModel.BackgroundWorker()
        Me.CdvNotaFiscalPesquisa = New SELTETOR.CdvNotaFiscalPesquisa()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxObservacoes = New System.Windows.Forms.TextBox()
        Me.LabelCredenciadoDestino = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cbCredenciadoOrigem
        '
        Me.cbCredenciadoOrigem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbCredenciadoOrigem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbCredenciadoOrigem.ColDelim = ";"
        Me.cbCredenciadoOrigem.DisplayMember = ""
        Me.cbCredenciadoOrigem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbCredenciadoOrigem.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbCredenciadoOrigem.LabelText = "Credenciado origem:"
        Me.cbCredenciadoOrigem.LeftControl = 120
        Me.cbCredenciadoOrigem.Location = New System.Drawing.Point(25, 18)
        Me.cbCredenciadoOrigem.MaxLength = 0
        Me.cbCredenciadoOrigem.Name = "cbCredenciadoOrigem"
        Me.cbCredenciadoOrigem.NomeChaveHistorico = ""
        Me.cbCredenciadoOrigem.ReadOnly = False
        Me.cbCredenciadoOrigem.Size = New System.Drawing.Size(240, 21)
        Me.cbCredenciadoOrigem.SomenteMaiusculas = True
        Me.cbCredenciadoOrigem.Sorted = False
        Me.cbCredenciadoOrigem.TabIndex = 0
        Me.cbCredenciadoOrigem.Tipo = NorteNix.Controls.TipoDigitacao.string_
        Me.cbCredenciadoOrigem.ToolTipText = ""
        Me.cbCredenciadoOrigem.UsarHistorico = False
        Me.cbCredenciadoOrigem.ValueCol = 0
        Me.cbCredenciadoOrigem.ValueMember = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Códigos de estoque no credenciado de origem:"
        '
        'txtCodigosEstoque
        '
        Me.txtCodigosEstoque.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCodigosEstoque.Location = New System.Drawing.Point(27, 141)
        Me.txtCodigosEstoque.MaxLength = 0
        Me.txtCodigosEstoque.Multiline = True
        Me.txtCodigosEstoque.Name = "txtCodigosEstoque"
        Me.txtCodigosEstoque.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCodigosEstoque.Size = New System.Drawing.Size(656, 112)
        Me.txtCodigosEstoque.TabIndex = 2
        '
        'pgbProgresso
        '
        Me.pgbProgresso.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pgbProgresso.Location = New System.Drawing.Point(27, 331)
        Me.pgbProgresso.Name = "pgbProgresso"
        Me.pgbProgresso.Size = New System.Drawing.Size(656, 15)
        Me.pgbProgresso.TabIndex = 7
        '
        'prOk
        '
        Me.prOk.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.pequeno
        Me.prOk.Location = New System.Drawing.Point(237, 358)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 4
        Me.prOk.ToolTipText = ""
        '
        'bgwTransferir
        '
        Me.bgwTransferir.WorkerReportsProgress = True
        Me.bgwTransferir.WorkerSupportsCancellation = True
        '
        'CdvNotaFiscalPesquisa
        '
        Me.CdvNotaFiscalPesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CdvNotaFiscalPesquisa.Location = New System.Drawing.Point(24, 70)
        Me.CdvNotaFiscalPesquisa.Name = "CdvNotaFiscalPesquisa"
        Me.CdvNotaFiscalPesquisa.Size = New System.Drawing.Size(662, 47)
        Me.CdvNotaFiscalPesquisa.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Observações:"
        '
        'TextBoxObservacoes
        '
        Me.TextBoxObservacoes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxObservacoes.Location = New System.Drawing.Point(27, 275)
        Me.TextBoxObservacoes.MaxLength = 4000
        Me.TextBoxObservacoes.Multiline = True
        Me.TextBoxObservacoes.Name = "TextBoxObservacoes"
        Me.TextBoxObservacoes.Size = New System.Drawing.Size(656, 43)
        Me.TextBoxObservacoes.TabIndex = 3
        '
        'LabelCredenciadoDestino
        '
        Me.LabelCredenciadoDestino.AutoSize = True
        Me.LabelCredenciadoDestino.Location = New System.Drawing.Point(25, 47)
        Me.LabelCredenciadoDestino.Name = "LabelCredenciadoDestino"
        Me.LabelCredenciadoDestino.Size = New System.Drawing.Size(195, 13)
        Me.LabelCredenciadoDestino.TabIndex = 14
        Me.LabelCredenciadoDestino.Text = "Credenciado destino: selecione uma NF"
        '
        'FrmTransferenciaEstoque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(711, 396)
        Me.Controls.Add(Me.LabelCredenciadoDestino)
        Me.Controls.Add(Me.TextBoxObservacoes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CdvNotaFiscalPesquisa)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.pgbProgresso)
        Me.Controls.Add(Me.txtCodigosEstoque)
        Me.Controls.Add(Me.cbCredenciadoOrigem)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(727, 435)
        Me.Name = "FrmTransferenciaEstoque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transferência de estoque"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbCredenciadoOrigem As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCodigosEstoque As System.Windows.Forms.TextBox
    Friend WithEvents pgbProgresso As System.Windows.Forms.ProgressBar
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents bgwTransferir As System.ComponentModel.BackgroundWorker
    Friend WithEvents CdvNotaFiscalPesquisa As SELTETOR.CdvNotaFiscalPesquisa
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxObservacoes As System.Windows.Forms.TextBox
    Friend WithEvents LabelCredenciadoDestino As System.Windows.Forms.Label
End Class
