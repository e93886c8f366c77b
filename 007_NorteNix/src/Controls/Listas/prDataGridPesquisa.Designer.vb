Namespace Controls.Listas
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prDataGridPesquisa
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prDataGridPesquisa))
        Me.txtTexto = New NorteNix.Controls.Gerais.prMask()
        Me.cboColunas = New NorteNix.Controls.Gerais.prCombo()
        Me.btnLocalizar = New NorteNix.Controls.Gerais.prButton()
        Me.btnCancelar = New NorteNix.Controls.Gerais.prButton()
        Me.chkPalavraInteira = New System.Windows.Forms.CheckBox()
        Me.chkDifMaiusMinus = New System.Windows.Forms.CheckBox()
        Me.chkAgrupar = New System.Windows.Forms.CheckBox()
        Me.chkConsiderarAcentuacao = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'txtTexto
        '
        Me.txtTexto.AcceptsReturn = False
        Me.txtTexto.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtTexto.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTexto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtTexto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTexto.CaracteresAceitos = ""
        Me.txtTexto.CaracteresNaoAceitos = ""
        Me.txtTexto.CausesValidation = False
        Me.txtTexto.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtTexto.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTexto.LabelText = "Localizar:"
        Me.txtTexto.LeftControl = 70
        Me.txtTexto.Location = New System.Drawing.Point(12, 12)
        Me.txtTexto.Mask = ""
        Me.txtTexto.MaxLength = 0
        Me.txtTexto.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtTexto.Multiline = False
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.NoBorderReadOnly = False
        Me.txtTexto.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtTexto.ReadOnly = False
        Me.txtTexto.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtTexto.SelTextNoFoco = False
        Me.txtTexto.Size = New System.Drawing.Size(277, 20)
        Me.txtTexto.SomenteMaiusculas = False
        Me.txtTexto.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtTexto.TabIndex = 0
        Me.txtTexto.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtTexto.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        '
        'cboColunas
        '
        Me.cboColunas.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboColunas.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboColunas.ColDelim = "|"
        Me.cboColunas.DisplayMember = ""
        Me.cboColunas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColunas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboColunas.LabelText = "Procurar em:"
        Me.cboColunas.LeftControl = 70
        Me.cboColunas.Location = New System.Drawing.Point(12, 45)
        Me.cboColunas.MaxLength = 0
        Me.cboColunas.Name = "cboColunas"
        Me.cboColunas.NomeChaveHistorico = ""
        Me.cboColunas.ReadOnly = False
        Me.cboColunas.Size = New System.Drawing.Size(277, 21)
        Me.cboColunas.SomenteMaiusculas = False
        Me.cboColunas.Sorted = False
        Me.cboColunas.TabIndex = 1
        Me.cboColunas.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboColunas.ToolTipText = ""
        Me.cboColunas.UsarHistorico = False
        Me.cboColunas.ValueCol = CType(0, Short)
        Me.cboColunas.ValueMember = ""
        '
        'btnLocalizar
        '
        Me.btnLocalizar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizar.Image = Nothing
        Me.btnLocalizar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizar.Location = New System.Drawing.Point(295, 12)
        Me.btnLocalizar.LockFormOnClick = False
        Me.btnLocalizar.Name = "btnLocalizar"
        Me.btnLocalizar.Size = New System.Drawing.Size(114, 27)
        Me.btnLocalizar.TabIndex = 2
        Me.btnLocalizar.Text = "Localizar Próxima"
        Me.btnLocalizar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(295, 45)
        Me.btnCancelar.LockFormOnClick = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(114, 27)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkPalavraInteira
        '
        Me.chkPalavraInteira.AutoSize = True
        Me.chkPalavraInteira.Location = New System.Drawing.Point(82, 82)
        Me.chkPalavraInteira.Name = "chkPalavraInteira"
        Me.chkPalavraInteira.Size = New System.Drawing.Size(94, 17)
        Me.chkPalavraInteira.TabIndex = 4
        Me.chkPalavraInteira.Text = "Palavra Inteira"
        Me.chkPalavraInteira.UseVisualStyleBackColor = True
        '
        'chkDifMaiusMinus
        '
        Me.chkDifMaiusMinus.AutoSize = True
        Me.chkDifMaiusMinus.Location = New System.Drawing.Point(82, 105)
        Me.chkDifMaiusMinus.Name = "chkDifMaiusMinus"
        Me.chkDifMaiusMinus.Size = New System.Drawing.Size(191, 17)
        Me.chkDifMaiusMinus.TabIndex = 5
        Me.chkDifMaiusMinus.Text = "Diferenciar Maiúsculas/Minúsculas"
        Me.chkDifMaiusMinus.UseVisualStyleBackColor = True
        '
        'chkAgrupar
        '
        Me.chkAgrupar.AutoSize = True
        Me.chkAgrupar.Location = New System.Drawing.Point(82, 128)
        Me.chkAgrupar.Name = "chkAgrupar"
        Me.chkAgrupar.Size = New System.Drawing.Size(135, 17)
        Me.chkAgrupar.TabIndex = 6
        Me.chkAgrupar.Text = "Agrupar as ocorrências"
        Me.chkAgrupar.UseVisualStyleBackColor = True
        '
        'chkConsiderarAcentuacao
        '
        Me.chkConsiderarAcentuacao.AutoSize = True
        Me.chkConsiderarAcentuacao.Location = New System.Drawing.Point(82, 151)
        Me.chkConsiderarAcentuacao.Name = "chkConsiderarAcentuacao"
        Me.chkConsiderarAcentuacao.Size = New System.Drawing.Size(137, 17)
        Me.chkConsiderarAcentuacao.TabIndex = 7
        Me.chkConsiderarAcentuacao.Text = "Considerar Acentuação"
        Me.chkConsiderarAcentuacao.UseVisualStyleBackColor = True
        '
        'prDataGridPesquisa
        '
        Me.AcceptButton = Me.btnLocalizar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(415, 178)
        Me.Controls.Add(Me.chkConsiderarAcentuacao)
        Me.Controls.Add(Me.chkAgrupar)
        Me.Controls.Add(Me.chkDifMaiusMinus)
        Me.Controls.Add(Me.chkPalavraInteira)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnLocalizar)
        Me.Controls.Add(Me.cboColunas)
        Me.Controls.Add(Me.txtTexto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "prDataGridPesquisa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pesquisar na Lista"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTexto As Controls.Gerais.prMask
    Friend WithEvents cboColunas As Controls.Gerais.prCombo
    Friend WithEvents btnLocalizar As Controls.Gerais.prButton
    Friend WithEvents btnCancelar As Controls.Gerais.prButton
    Friend WithEvents chkPalavraInteira As System.Windows.Forms.CheckBox
    Friend WithEvents chkDifMaiusMinus As System.Windows.Forms.CheckBox
    Friend WithEvents chkAgrupar As System.Windows.Forms.CheckBox
    Friend WithEvents chkConsiderarAcentuacao As System.Windows.Forms.CheckBox
End Class
End Namespace
