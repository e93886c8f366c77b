Imports System.ComponentModel
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Wizards

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvFornecedor
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    Private components As IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gbFornecedor = New System.Windows.Forms.GroupBox()
        Me.cbFornecedor = New NorteNix.Controls.Gerais.prCombo()
        Me.rbCNPJ = New System.Windows.Forms.RadioButton()
        Me.rbCPF = New System.Windows.Forms.RadioButton()
        Me.txtCPFCNPJ = New NorteNix.Controls.Gerais.prCPFCNPJ()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbFornecedor.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbFornecedor
        '
        Me.gbFornecedor.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbFornecedor.Controls.Add(Me.cbFornecedor)
        Me.gbFornecedor.Controls.Add(Me.rbCNPJ)
        Me.gbFornecedor.Controls.Add(Me.rbCPF)
        Me.gbFornecedor.Controls.Add(Me.txtCPFCNPJ)
        Me.gbFornecedor.Location = New System.Drawing.Point(2, 0)
        Me.gbFornecedor.Name = "gbFornecedor"
        Me.gbFornecedor.Size = New System.Drawing.Size(637, 49)
        Me.gbFornecedor.TabIndex = 1138
        Me.gbFornecedor.TabStop = False
        Me.gbFornecedor.Text = "Fornecedor"
        '
        'cbFornecedor
        '
        Me.cbFornecedor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbFornecedor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbFornecedor.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.cbFornecedor.CausesValidation = False
        Me.cbFornecedor.ColDelim = ";"
        Me.cbFornecedor.DisplayMember = "nomePessoa"
        Me.cbFornecedor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFornecedor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbFornecedor.LabelText = "Fornecedor:"
        Me.cbFornecedor.LeftControl = 90
        Me.cbFornecedor.Location = New System.Drawing.Point(293, 17)
        Me.cbFornecedor.Margin = New System.Windows.Forms.Padding(5)
        Me.cbFornecedor.MaxLength = 0
        Me.cbFornecedor.Name = "cbFornecedor"
        Me.cbFornecedor.NomeChaveHistorico = ""
        Me.cbFornecedor.ReadOnly = False
        Me.cbFornecedor.Size = New System.Drawing.Size(323, 21)
        Me.cbFornecedor.SomenteMaiusculas = False
        Me.cbFornecedor.Sorted = True
        Me.cbFornecedor.TabIndex = 1181
        Me.cbFornecedor.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cbFornecedor.ToolTipText = ""
        Me.cbFornecedor.UsarHistorico = False
        Me.cbFornecedor.ValueCol = 0
        Me.cbFornecedor.ValueMember = "nroIntPessoa"
        '
        'rbCNPJ
        '
        Me.rbCNPJ.AutoSize = True
        Me.rbCNPJ.Checked = True
        Me.rbCNPJ.Location = New System.Drawing.Point(17, 19)
        Me.rbCNPJ.Name = "rbCNPJ"
        Me.rbCNPJ.Size = New System.Drawing.Size(52, 17)
        Me.rbCNPJ.TabIndex = 5
        Me.rbCNPJ.TabStop = True
        Me.rbCNPJ.Text = "CNPJ"
        Me.rbCNPJ.UseVisualStyleBackColor = True
        '
        'rbCPF
        '
        Me.rbCPF.AutoSize = True
        Me.rbCPF.Location = New System.Drawing.Point(83, 19)
        Me.rbCPF.Name = "rbCPF"
        Me.rbCPF.Size = New System.Drawing.Size(45, 17)
        Me.rbCPF.TabIndex = 6
        Me.rbCPF.TabStop = True
        Me.rbCPF.Text = "CPF"
        Me.rbCPF.UseVisualStyleBackColor = True
        '
        'txtCPFCNPJ
        '
        Me.txtCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.LabelText = ""
        Me.txtCPFCNPJ.LeftControl = 0
        Me.txtCPFCNPJ.Location = New System.Drawing.Point(147, 17)
        Me.txtCPFCNPJ.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCPFCNPJ.Name = "txtCPFCNPJ"
        Me.txtCPFCNPJ.NoBorderReadOnly = False
        Me.txtCPFCNPJ.ReadOnly = False
        Me.txtCPFCNPJ.SelTextNoFoco = True
        Me.txtCPFCNPJ.Size = New System.Drawing.Size(110, 20)
        Me.txtCPFCNPJ.TabIndex = 7
        Me.txtCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCPFCNPJ.TextMask = "   .   .   -"
        Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        Me.txtCPFCNPJ.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'CdvFornecedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbFornecedor)
        Me.Name = "CdvFornecedor"
        Me.Size = New System.Drawing.Size(642, 52)
        Me.gbFornecedor.ResumeLayout(False)
        Me.gbFornecedor.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbFornecedor As System.Windows.Forms.GroupBox
    Friend WithEvents cbFornecedor As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents rbCNPJ As System.Windows.Forms.RadioButton
    Friend WithEvents rbCPF As System.Windows.Forms.RadioButton
    Friend WithEvents txtCPFCNPJ As prCPFCNPJ
    Friend WithEvents prValidacao As PRErrorProvider
End Class
