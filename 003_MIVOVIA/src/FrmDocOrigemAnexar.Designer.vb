<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDocOrigemAnexar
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnAnexar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.btnSelecionar = New System.Windows.Forms.Button()
        Me.txtArquivo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDescricao = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker()
        Me.rbNotaFiscal = New System.Windows.Forms.RadioButton()
        Me.rbSucata = New System.Windows.Forms.RadioButton()
        Me.cbPlacaChassi = New NorteNix.Controls.Gerais.prCombo()
        Me.BackgroundWorkerSucatas = New System.ComponentModel.BackgroundWorker()
        Me.LabelAjudaDocOrigem = New System.Windows.Forms.Label()
        Me.ToolTipAjudaDocOrigem = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnAnexar
        '
        Me.btnAnexar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnexar.Location = New System.Drawing.Point(325, 224)
        Me.btnAnexar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAnexar.Name = "btnAnexar"
        Me.btnAnexar.Size = New System.Drawing.Size(100, 28)
        Me.btnAnexar.TabIndex = 6
        Me.btnAnexar.Text = "Anexar"
        Me.btnAnexar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(435, 224)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(100, 28)
        Me.btnCancelar.TabIndex = 7
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Arquivos suportados (*.jpg,*.jpeg,*.png,*.pdf)|*.jpg;*.jpeg;*.png;*.pdf"
        '
        'btnSelecionar
        '
        Me.btnSelecionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelecionar.Location = New System.Drawing.Point(429, 47)
        Me.btnSelecionar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSelecionar.Name = "btnSelecionar"
        Me.btnSelecionar.Size = New System.Drawing.Size(100, 28)
        Me.btnSelecionar.TabIndex = 1
        Me.btnSelecionar.Text = "Selecionar arquivo"
        Me.btnSelecionar.UseVisualStyleBackColor = True
        '
        'txtArquivo
        '
        Me.txtArquivo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtArquivo.Location = New System.Drawing.Point(32, 49)
        Me.txtArquivo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtArquivo.Name = "txtArquivo"
        Me.txtArquivo.Size = New System.Drawing.Size(388, 22)
        Me.txtArquivo.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Arquivo:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 158)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Descrição:"
        '
        'txtDescricao
        '
        Me.txtDescricao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescricao.Location = New System.Drawing.Point(36, 177)
        Me.txtDescricao.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescricao.MaxLength = 1000
        Me.txtDescricao.Name = "txtDescricao"
        Me.txtDescricao.Size = New System.Drawing.Size(496, 22)
        Me.txtDescricao.TabIndex = 5
        '
        'BackgroundWorker
        '
        '
        'rbNotaFiscal
        '
        Me.rbNotaFiscal.AutoSize = True
        Me.rbNotaFiscal.Checked = True
        Me.rbNotaFiscal.Location = New System.Drawing.Point(36, 87)
        Me.rbNotaFiscal.Margin = New System.Windows.Forms.Padding(4)
        Me.rbNotaFiscal.Name = "rbNotaFiscal"
        Me.rbNotaFiscal.Size = New System.Drawing.Size(185, 20)
        Me.rbNotaFiscal.TabIndex = 2
        Me.rbNotaFiscal.TabStop = True
        Me.rbNotaFiscal.Tag = "teste"
        Me.rbNotaFiscal.Text = "Documentação de origem"
        Me.rbNotaFiscal.UseVisualStyleBackColor = True
        '
        'rbSucata
        '
        Me.rbSucata.AutoSize = True
        Me.rbSucata.Location = New System.Drawing.Point(266, 87)
        Me.rbSucata.Margin = New System.Windows.Forms.Padding(4)
        Me.rbSucata.Name = "rbSucata"
        Me.rbSucata.Size = New System.Drawing.Size(140, 20)
        Me.rbSucata.TabIndex = 3
        Me.rbSucata.Text = "Imagem da sucata"
        Me.rbSucata.UseVisualStyleBackColor = True
        '
        'cbPlacaChassi
        '
        Me.cbPlacaChassi.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbPlacaChassi.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbPlacaChassi.ColDelim = ";"
        Me.cbPlacaChassi.DisplayMember = ""
        Me.cbPlacaChassi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPlacaChassi.Enabled = False
        Me.cbPlacaChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbPlacaChassi.LabelText = "Placa/chassi:"
        Me.cbPlacaChassi.LeftControl = 99
        Me.cbPlacaChassi.Location = New System.Drawing.Point(32, 123)
        Me.cbPlacaChassi.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbPlacaChassi.MaxLength = 0
        Me.cbPlacaChassi.Name = "cbPlacaChassi"
        Me.cbPlacaChassi.NomeChaveHistorico = ""
        Me.cbPlacaChassi.ReadOnly = False
        Me.cbPlacaChassi.Size = New System.Drawing.Size(393, 24)
        Me.cbPlacaChassi.SomenteMaiusculas = False
        Me.cbPlacaChassi.Sorted = False
        Me.cbPlacaChassi.TabIndex = 4
        Me.cbPlacaChassi.Tipo = NorteNix.Controls.TipoDigitacao.Todas
        Me.cbPlacaChassi.ToolTipText = ""
        Me.cbPlacaChassi.UsarHistorico = False
        Me.cbPlacaChassi.ValueCol = 0
        Me.cbPlacaChassi.ValueMember = ""
        '
        'BackgroundWorkerSucatas
        '
        '
        'LabelAjudaDocOrigem
        '
        Me.LabelAjudaDocOrigem.AutoSize = True
        Me.LabelAjudaDocOrigem.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.76!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAjudaDocOrigem.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelAjudaDocOrigem.Location = New System.Drawing.Point(225, 88)
        Me.LabelAjudaDocOrigem.Name = "LabelAjudaDocOrigem"
        Me.LabelAjudaDocOrigem.Size = New System.Drawing.Size(22, 13)
        Me.LabelAjudaDocOrigem.TabIndex = 8
        Me.LabelAjudaDocOrigem.Text = "(?)"
        '
        'ToolTipAjudaDocOrigem
        '
        Me.ToolTipAjudaDocOrigem.IsBalloon = True
        Me.ToolTipAjudaDocOrigem.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipAjudaDocOrigem.ToolTipTitle = "Orientação"
        Me.ToolTipAjudaDocOrigem.AutoPopDelay = 20000
        Me.ToolTipAjudaDocOrigem.InitialDelay = 500
        Me.ToolTipAjudaDocOrigem.ReshowDelay = 500
        '
        'FrmDocOrigemAnexar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 267)
        Me.Controls.Add(Me.LabelAjudaDocOrigem)
        Me.Controls.Add(Me.cbPlacaChassi)
        Me.Controls.Add(Me.rbSucata)
        Me.Controls.Add(Me.rbNotaFiscal)
        Me.Controls.Add(Me.txtDescricao)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtArquivo)
        Me.Controls.Add(Me.btnSelecionar)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAnexar)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(587, 304)
        Me.Name = "FrmDocOrigemAnexar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anexar arquivo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnAnexar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSelecionar As System.Windows.Forms.Button
    Friend WithEvents txtArquivo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents rbNotaFiscal As System.Windows.Forms.RadioButton
    Friend WithEvents rbSucata As System.Windows.Forms.RadioButton
    Friend WithEvents cbPlacaChassi As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents BackgroundWorkerSucatas As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelAjudaDocOrigem As Label
    Friend WithEvents ToolTipAjudaDocOrigem As ToolTip
End Class
