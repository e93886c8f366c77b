<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCarga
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
        Me.cboTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.cboMarca = New NorteNix.Controls.Gerais.prCombo
        Me.cboModelo = New NorteNix.Controls.Gerais.prCombo
        Me.cboComponente = New NorteNix.Controls.Gerais.prCombo
        Me.SuspendLayout()
        '
        'cboTipoVeiculo
        '
        Me.cboTipoVeiculo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTipoVeiculo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTipoVeiculo.ColDelim = ";"
        Me.cboTipoVeiculo.DisplayMember = ""
        Me.cboTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboTipoVeiculo.LabelText = "Tipo:"
        Me.cboTipoVeiculo.LeftControl = 50
        Me.cboTipoVeiculo.Location = New System.Drawing.Point(14, 29)
        Me.cboTipoVeiculo.Margin = New System.Windows.Forms.Padding(5)
        Me.cboTipoVeiculo.MaxLength = 0
        Me.cboTipoVeiculo.Name = "cboTipoVeiculo"
        Me.cboTipoVeiculo.NomeChaveHistorico = ""
        Me.cboTipoVeiculo.ReadOnly = False
        Me.cboTipoVeiculo.Size = New System.Drawing.Size(201, 21)
        Me.cboTipoVeiculo.SomenteMaiusculas = False
        Me.cboTipoVeiculo.Sorted = True
        Me.cboTipoVeiculo.TabIndex = 2
        Me.cboTipoVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.ComboList
        Me.cboTipoVeiculo.ToolTipText = ""
        Me.cboTipoVeiculo.UsarHistorico = False
        Me.cboTipoVeiculo.ValueCol = 0
        Me.cboTipoVeiculo.ValueMember = ""
        '
        'cboMarca
        '
        Me.cboMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMarca.ColDelim = ";"
        Me.cboMarca.DisplayMember = ""
        Me.cboMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboMarca.LabelText = "Marca:"
        Me.cboMarca.LeftControl = 56
        Me.cboMarca.Location = New System.Drawing.Point(238, 29)
        Me.cboMarca.Margin = New System.Windows.Forms.Padding(5)
        Me.cboMarca.MaxLength = 0
        Me.cboMarca.Name = "cboMarca"
        Me.cboMarca.NomeChaveHistorico = ""
        Me.cboMarca.ReadOnly = False
        Me.cboMarca.Size = New System.Drawing.Size(201, 21)
        Me.cboMarca.SomenteMaiusculas = False
        Me.cboMarca.Sorted = False
        Me.cboMarca.TabIndex = 3
        Me.cboMarca.Tipo = NorteNix.Controls.TipoDigitacao.ComboList
        Me.cboMarca.ToolTipText = ""
        Me.cboMarca.UsarHistorico = False
        Me.cboMarca.ValueCol = 0
        Me.cboMarca.ValueMember = ""
        '
        'cboModelo
        '
        Me.cboModelo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboModelo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboModelo.ColDelim = ";"
        Me.cboModelo.DisplayMember = ""
        Me.cboModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboModelo.LabelText = "Modelo:"
        Me.cboModelo.LeftControl = 63
        Me.cboModelo.Location = New System.Drawing.Point(459, 29)
        Me.cboModelo.Margin = New System.Windows.Forms.Padding(5)
        Me.cboModelo.MaxLength = 0
        Me.cboModelo.Name = "cboModelo"
        Me.cboModelo.NomeChaveHistorico = ""
        Me.cboModelo.ReadOnly = True
        Me.cboModelo.Size = New System.Drawing.Size(201, 21)
        Me.cboModelo.SomenteMaiusculas = False
        Me.cboModelo.Sorted = False
        Me.cboModelo.TabIndex = 4
        Me.cboModelo.TabStop = False
        Me.cboModelo.Tipo = NorteNix.Controls.TipoDigitacao.ComboList
        Me.cboModelo.ToolTipText = ""
        Me.cboModelo.UsarHistorico = False
        Me.cboModelo.ValueCol = 0
        Me.cboModelo.ValueMember = ""
        '
        'cboComponente
        '
        Me.cboComponente.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboComponente.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboComponente.ColDelim = ";"
        Me.cboComponente.DisplayMember = ""
        Me.cboComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboComponente.LabelText = "Componente:"
        Me.cboComponente.LeftControl = 110
        Me.cboComponente.Location = New System.Drawing.Point(14, 60)
        Me.cboComponente.Margin = New System.Windows.Forms.Padding(5)
        Me.cboComponente.MaxLength = 0
        Me.cboComponente.Name = "cboComponente"
        Me.cboComponente.NomeChaveHistorico = ""
        Me.cboComponente.ReadOnly = True
        Me.cboComponente.Size = New System.Drawing.Size(371, 21)
        Me.cboComponente.SomenteMaiusculas = False
        Me.cboComponente.Sorted = True
        Me.cboComponente.TabIndex = 8
        Me.cboComponente.TabStop = False
        Me.cboComponente.Tipo = NorteNix.Controls.TipoDigitacao.ComboList
        Me.cboComponente.ToolTipText = ""
        Me.cboComponente.UsarHistorico = False
        Me.cboComponente.ValueCol = 0
        Me.cboComponente.ValueMember = ""
        '
        'FrmCarga
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 164)
        Me.Controls.Add(Me.cboComponente)
        Me.Controls.Add(Me.cboModelo)
        Me.Controls.Add(Me.cboMarca)
        Me.Controls.Add(Me.cboTipoVeiculo)
        Me.Name = "FrmCarga"
        Me.Text = "FrmCarga"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboMarca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboModelo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboComponente As NorteNix.Controls.Gerais.prCombo
End Class
