<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvVeiculo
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbVeiculo = New System.Windows.Forms.GroupBox
        Me.txtVeiculoChassi = New NorteNix.Controls.Gerais.prMask
        Me.txtVeiculoModelo = New NorteNix.Controls.Gerais.prMask
        Me.cbVeiculoTipo = New NorteNix.Controls.Gerais.prCombo
        Me.cbVeiculoAno = New NorteNix.Controls.Gerais.prCombo
        Me.cbVeiculoModelo = New NorteNix.Controls.Gerais.prCombo
        Me.cbVeiculoMarca = New NorteNix.Controls.Gerais.prCombo
        Me.cbVeiculoPlaca = New NorteNix.Controls.Veiculos.VeiPlaca
        Me.gbVeiculo.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbVeiculo
        '
        Me.gbVeiculo.AutoSize = True
        Me.gbVeiculo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoChassi)
        Me.gbVeiculo.Controls.Add(Me.txtVeiculoModelo)
        Me.gbVeiculo.Controls.Add(Me.cbVeiculoTipo)
        Me.gbVeiculo.Controls.Add(Me.cbVeiculoAno)
        Me.gbVeiculo.Controls.Add(Me.cbVeiculoModelo)
        Me.gbVeiculo.Controls.Add(Me.cbVeiculoMarca)
        Me.gbVeiculo.Controls.Add(Me.cbVeiculoPlaca)
        Me.gbVeiculo.Location = New System.Drawing.Point(0, 0)
        Me.gbVeiculo.Name = "gbVeiculo"
        Me.gbVeiculo.Size = New System.Drawing.Size(664, 89)
        Me.gbVeiculo.TabIndex = 4
        Me.gbVeiculo.TabStop = False
        Me.gbVeiculo.Text = "Veículo"
        '
        'txtVeiculoChassi
        '
        Me.txtVeiculoChassi.AcceptsReturn = False
        Me.txtVeiculoChassi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoChassi.CaracteresAceitos = ""
        Me.txtVeiculoChassi.CaracteresNaoAceitos = ""
        Me.txtVeiculoChassi.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoChassi.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoChassi.LabelText = "Chassi:"
        Me.txtVeiculoChassi.LeftControl = 50
        Me.txtVeiculoChassi.Location = New System.Drawing.Point(229, 20)
        Me.txtVeiculoChassi.Mask = ""
        Me.txtVeiculoChassi.MaxLength = 21
        Me.txtVeiculoChassi.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtVeiculoChassi.Multiline = False
        Me.txtVeiculoChassi.Name = "txtVeiculoChassi"
        Me.txtVeiculoChassi.NoBorderReadOnly = False
        Me.txtVeiculoChassi.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoChassi.ReadOnly = False
        Me.txtVeiculoChassi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoChassi.SelTextNoFoco = False
        Me.txtVeiculoChassi.Size = New System.Drawing.Size(188, 20)
        Me.txtVeiculoChassi.SomenteMaiusculas = True
        Me.txtVeiculoChassi.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtVeiculoChassi.TabIndex = 5
        Me.txtVeiculoChassi.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoChassi.TextMask = ""
        Me.txtVeiculoChassi.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.txtVeiculoChassi.ToolTipText = ""
        '
        'txtVeiculoModelo
        '
        Me.txtVeiculoModelo.AcceptsReturn = False
        Me.txtVeiculoModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoModelo.CaracteresAceitos = ""
        Me.txtVeiculoModelo.CaracteresNaoAceitos = ""
        Me.txtVeiculoModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtVeiculoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoModelo.LabelText = "Modelo:"
        Me.txtVeiculoModelo.LeftControl = 50
        Me.txtVeiculoModelo.Location = New System.Drawing.Point(229, 48)
        Me.txtVeiculoModelo.Mask = ""
        Me.txtVeiculoModelo.MaxLength = 0
        Me.txtVeiculoModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtVeiculoModelo.Multiline = False
        Me.txtVeiculoModelo.Name = "txtVeiculoModelo"
        Me.txtVeiculoModelo.NoBorderReadOnly = False
        Me.txtVeiculoModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoModelo.ReadOnly = False
        Me.txtVeiculoModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoModelo.SelTextNoFoco = False
        Me.txtVeiculoModelo.Size = New System.Drawing.Size(188, 20)
        Me.txtVeiculoModelo.SomenteMaiusculas = True
        Me.txtVeiculoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.txtVeiculoModelo.TabIndex = 5
        Me.txtVeiculoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoModelo.TextMask = ""
        Me.txtVeiculoModelo.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.txtVeiculoModelo.ToolTipText = ""
        '
        'cbVeiculoTipo
        '
        Me.cbVeiculoTipo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbVeiculoTipo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbVeiculoTipo.ColDelim = ";"
        Me.cbVeiculoTipo.DisplayMember = ""
        Me.cbVeiculoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVeiculoTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoTipo.LabelText = "Tipo:"
        Me.cbVeiculoTipo.LeftControl = 50
        Me.cbVeiculoTipo.Location = New System.Drawing.Point(455, 19)
        Me.cbVeiculoTipo.Margin = New System.Windows.Forms.Padding(5)
        Me.cbVeiculoTipo.MaxLength = 0
        Me.cbVeiculoTipo.Name = "cbVeiculoTipo"
        Me.cbVeiculoTipo.NomeChaveHistorico = ""
        Me.cbVeiculoTipo.ReadOnly = False
        Me.cbVeiculoTipo.Size = New System.Drawing.Size(201, 21)
        Me.cbVeiculoTipo.SomenteMaiusculas = False
        Me.cbVeiculoTipo.Sorted = True
        Me.cbVeiculoTipo.TabIndex = 1
        Me.cbVeiculoTipo.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.cbVeiculoTipo.ToolTipText = ""
        Me.cbVeiculoTipo.UsarHistorico = False
        Me.cbVeiculoTipo.ValueCol = 0
        Me.cbVeiculoTipo.ValueMember = ""
        '
        'cbVeiculoAno
        '
        Me.cbVeiculoAno.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbVeiculoAno.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbVeiculoAno.ColDelim = ";"
        Me.cbVeiculoAno.DisplayMember = ""
        Me.cbVeiculoAno.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbVeiculoAno.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoAno.LabelText = "Ano:"
        Me.cbVeiculoAno.LeftControl = 50
        Me.cbVeiculoAno.Location = New System.Drawing.Point(455, 47)
        Me.cbVeiculoAno.Margin = New System.Windows.Forms.Padding(5)
        Me.cbVeiculoAno.MaxLength = 0
        Me.cbVeiculoAno.Name = "cbVeiculoAno"
        Me.cbVeiculoAno.NomeChaveHistorico = ""
        Me.cbVeiculoAno.ReadOnly = True
        Me.cbVeiculoAno.Size = New System.Drawing.Size(140, 21)
        Me.cbVeiculoAno.SomenteMaiusculas = False
        Me.cbVeiculoAno.Sorted = False
        Me.cbVeiculoAno.TabIndex = 4
        Me.cbVeiculoAno.TabStop = False
        Me.cbVeiculoAno.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.cbVeiculoAno.ToolTipText = ""
        Me.cbVeiculoAno.UsarHistorico = False
        Me.cbVeiculoAno.ValueCol = 0
        Me.cbVeiculoAno.ValueMember = ""
        '
        'cbVeiculoModelo
        '
        Me.cbVeiculoModelo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbVeiculoModelo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbVeiculoModelo.ColDelim = ";"
        Me.cbVeiculoModelo.DisplayMember = ""
        Me.cbVeiculoModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbVeiculoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoModelo.LabelText = "Modelo:"
        Me.cbVeiculoModelo.LeftControl = 50
        Me.cbVeiculoModelo.Location = New System.Drawing.Point(229, 47)
        Me.cbVeiculoModelo.Margin = New System.Windows.Forms.Padding(5)
        Me.cbVeiculoModelo.MaxLength = 50
        Me.cbVeiculoModelo.Name = "cbVeiculoModelo"
        Me.cbVeiculoModelo.NomeChaveHistorico = ""
        Me.cbVeiculoModelo.ReadOnly = False
        Me.cbVeiculoModelo.Size = New System.Drawing.Size(188, 21)
        Me.cbVeiculoModelo.SomenteMaiusculas = True
        Me.cbVeiculoModelo.Sorted = False
        Me.cbVeiculoModelo.TabIndex = 3
        Me.cbVeiculoModelo.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.cbVeiculoModelo.ToolTipText = ""
        Me.cbVeiculoModelo.UsarHistorico = False
        Me.cbVeiculoModelo.ValueCol = 0
        Me.cbVeiculoModelo.ValueMember = ""
        '
        'cbVeiculoMarca
        '
        Me.cbVeiculoMarca.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cbVeiculoMarca.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbVeiculoMarca.ColDelim = ";"
        Me.cbVeiculoMarca.DisplayMember = ""
        Me.cbVeiculoMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cbVeiculoMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoMarca.LabelText = "Marca:"
        Me.cbVeiculoMarca.LeftControl = 50
        Me.cbVeiculoMarca.Location = New System.Drawing.Point(6, 46)
        Me.cbVeiculoMarca.Margin = New System.Windows.Forms.Padding(5)
        Me.cbVeiculoMarca.MaxLength = 50
        Me.cbVeiculoMarca.Name = "cbVeiculoMarca"
        Me.cbVeiculoMarca.NomeChaveHistorico = ""
        Me.cbVeiculoMarca.ReadOnly = False
        Me.cbVeiculoMarca.Size = New System.Drawing.Size(185, 21)
        Me.cbVeiculoMarca.SomenteMaiusculas = True
        Me.cbVeiculoMarca.Sorted = False
        Me.cbVeiculoMarca.TabIndex = 2
        Me.cbVeiculoMarca.Tipo = NorteNix.Controls.TipoDigitacao.Sem_Restricao
        Me.cbVeiculoMarca.ToolTipText = ""
        Me.cbVeiculoMarca.UsarHistorico = False
        Me.cbVeiculoMarca.ValueCol = 0
        Me.cbVeiculoMarca.ValueMember = ""
        '
        'cbVeiculoPlaca
        '
        Me.cbVeiculoPlaca.Estrangeira = False
        Me.cbVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cbVeiculoPlaca.LabelText = "Placa:"
        Me.cbVeiculoPlaca.LeftControl = 50
        Me.cbVeiculoPlaca.Location = New System.Drawing.Point(6, 19)
        Me.cbVeiculoPlaca.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.cbVeiculoPlaca.Name = "cbVeiculoPlaca"
        Me.cbVeiculoPlaca.ReadOnly = False
        Me.cbVeiculoPlaca.Size = New System.Drawing.Size(184, 21)
        Me.cbVeiculoPlaca.TabIndex = 0
        Me.cbVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Placa_Veiculo
        Me.cbVeiculoPlaca.ToolTipText = ""
        '
        'CdvVeiculo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.gbVeiculo)
        Me.Name = "CdvVeiculo"
        Me.Size = New System.Drawing.Size(667, 92)
        Me.gbVeiculo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents cbVeiculoAno As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbVeiculoModelo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbVeiculoMarca As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbVeiculoPlaca As NorteNix.Controls.Veiculos.VeiPlaca
    Friend WithEvents cbVeiculoTipo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtVeiculoModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtVeiculoChassi As NorteNix.Controls.Gerais.prMask

End Class
