<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRelSucatasEstrangeiras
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
        Me.components = New System.ComponentModel.Container()
        Dim ColunaED1 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED2 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED3 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED4 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgSucatas = New NorteNix.Controls.Listas.prDataGrid()
        Me.cbCredenciado = New NorteNix.Controls.Gerais.prCombo()
        Me.txtChassi = New NorteNix.Controls.Gerais.prMask()
        Me.txtNotaEntrada = New NorteNix.Controls.Gerais.prMask()
        Me.txtDtInicio = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtDtFim = New NorteNix.Controls.Gerais.prDataHora()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgSucatas.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgSucatas
        '
        Me.dtgSucatas.BarraCriteriosAltura = 80
        Me.dtgSucatas.BarraCriteriosAtiva = True
        Me.dtgSucatas.BotaoNovoVisible = False
        Me.dtgSucatas.BotaoEditarVisible = False
        Me.dtgSucatas.BotaoDetalhesVisible = False
        Me.dtgSucatas.BotaoExcluirVisible = False
        Me.dtgSucatas.BotaoLimparVisible = True
        Me.dtgSucatas.BotaoLocalizarVisible = True
        Me.dtgSucatas.BotaoLocalizarDefault = True
        Me.dtgSucatas.BotaoRodapeVisible = False
        Me.dtgSucatas.BotoesLaterais = True
        Me.dtgSucatas.BotoesFecharAjuda = True
        Me.dtgSucatas.CheckBoxes = False
        ColunaED1.DataPropertyName = "codCredenciado"
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.Name = "codCredenciado"
        ColunaED1.Width = 100
        ColunaED2.DataPropertyName = "numero"
        ColunaED2.HeaderText = "Nota Fiscal"
        ColunaED2.Name = "numero"
        ColunaED2.Width = 100
        ColunaED3.DataPropertyName = "data"
        ColunaED3.HeaderText = "Data"
        ColunaED3.Name = "data"
        ColunaED3.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.data
        ColunaED3.Width = 90
        ColunaED4.DataPropertyName = "chassi"
        ColunaED4.HeaderText = "Chassi"
        ColunaED4.Name = "chassi"
        ColunaED4.Width = 200
        Me.dtgSucatas.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4})
        Me.dtgSucatas.ContadorPlural = "itens listados"
        Me.dtgSucatas.ContadorSingular = "item listado"
        Me.dtgSucatas.Controls.Add(Me.cbCredenciado)
        Me.dtgSucatas.Controls.Add(Me.txtChassi)
        Me.dtgSucatas.Controls.Add(Me.txtNotaEntrada)
        Me.dtgSucatas.Controls.Add(Me.txtDtInicio)
        Me.dtgSucatas.Controls.Add(Me.txtDtFim)
        Me.dtgSucatas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSucatas.Location = New System.Drawing.Point(0, 0)
        Me.dtgSucatas.Name = "dtgSucatas"
        Me.dtgSucatas.Size = New System.Drawing.Size(760, 480)
        Me.dtgSucatas.TabIndex = 0
        '
        'cbCredenciado
        '
        Me.cbCredenciado.LabelText = "Credenciado:"
        Me.cbCredenciado.LeftControl = 80
        Me.cbCredenciado.Location = New System.Drawing.Point(12, 12)
        Me.cbCredenciado.Size = New System.Drawing.Size(230, 21)
        Me.cbCredenciado.SomenteMaiusculas = True
        Me.cbCredenciado.Name = "cbCredenciado"
        Me.cbCredenciado.TabIndex = 1
        '
        'txtChassi
        '
        Me.txtChassi.LabelText = "Chassi:"
        Me.txtChassi.LeftControl = 80
        Me.txtChassi.Location = New System.Drawing.Point(260, 12)
        Me.txtChassi.MaxLength = 21
        Me.txtChassi.Size = New System.Drawing.Size(300, 20)
        Me.txtChassi.SomenteMaiusculas = True
        Me.txtChassi.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        Me.txtChassi.Name = "txtChassi"
        Me.txtChassi.TabIndex = 2
        '
        'txtNotaEntrada
        '
        Me.txtNotaEntrada.LabelText = "Nota Fiscal:"
        Me.txtNotaEntrada.LeftControl = 80
        Me.txtNotaEntrada.Location = New System.Drawing.Point(12, 39)
        Me.txtNotaEntrada.MaxLength = 10
        Me.txtNotaEntrada.Size = New System.Drawing.Size(230, 20)
        Me.txtNotaEntrada.SomenteMaiusculas = True
        Me.txtNotaEntrada.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNotaEntrada.Name = "txtNotaEntrada"
        Me.txtNotaEntrada.TabIndex = 3
        '
        'txtDtInicio
        '
        Me.txtDtInicio.ExibeCalendario = True
        Me.txtDtInicio.LabelText = "Data Início:"
        Me.txtDtInicio.LeftControl = 80
        Me.txtDtInicio.Location = New System.Drawing.Point(260, 39)
        Me.txtDtInicio.Size = New System.Drawing.Size(190, 20)
        Me.txtDtInicio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtInicio.Name = "txtDtInicio"
        Me.txtDtInicio.TabIndex = 4
        '
        'txtDtFim
        '
        Me.txtDtFim.ExibeCalendario = True
        Me.txtDtFim.LabelText = "Data Fim:"
        Me.txtDtFim.LeftControl = 80
        Me.txtDtFim.Location = New System.Drawing.Point(460, 39)
        Me.txtDtFim.Size = New System.Drawing.Size(190, 20)
        Me.txtDtFim.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtFim.Name = "txtDtFim"
        Me.txtDtFim.TabIndex = 5
        '
        'FrmRelSucatasEstrangeiras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dtgSucatas)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmRelSucatasEstrangeiras"
        Me.Text = "Relatório de Sucatas Estrangeiras"
        Me.dtgSucatas.ResumeLayout(False)
        Me.dtgSucatas.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgSucatas As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtChassi As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNotaEntrada As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDtInicio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtDtFim As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
