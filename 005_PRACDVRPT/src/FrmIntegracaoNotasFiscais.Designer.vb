<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmIntegracaoNotasFiscais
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
        Dim ColunaED5 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED6 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED7 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED8 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Dim ColunaED9 As NorteNix.Controls.Listas.ColunaED = New NorteNix.Controls.Listas.ColunaED
        Me.dtgNotasFiscais = New NorteNix.Controls.Listas.prDataGrid()
        Me.txtCnpj = New NorteNix.Controls.Gerais.prMask()
        Me.txtDtInicio = New NorteNix.Controls.Gerais.prDataHora()
        Me.txtDtFim = New NorteNix.Controls.Gerais.prDataHora()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.dtgNotasFiscais.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtgNotasFiscais
        '
        Me.dtgNotasFiscais.BarraCriteriosAltura = 80
        Me.dtgNotasFiscais.BarraCriteriosAtiva = True
        Me.dtgNotasFiscais.BotaoNovoVisible = False
        Me.dtgNotasFiscais.BotaoEditarVisible = False
        Me.dtgNotasFiscais.BotaoDetalhesVisible = True
        Me.dtgNotasFiscais.BotaoExcluirVisible = False
        Me.dtgNotasFiscais.BotaoLimparVisible = True
        Me.dtgNotasFiscais.BotaoLocalizarVisible = True
        Me.dtgNotasFiscais.BotaoLocalizarDefault = True
        Me.dtgNotasFiscais.BotaoRodapeVisible = False
        Me.dtgNotasFiscais.BotoesLaterais = True
        Me.dtgNotasFiscais.BotoesFecharAjuda = True
        Me.dtgNotasFiscais.CheckBoxes = False
        ColunaED1.DataPropertyName = "codCredenciado"
        ColunaED1.HeaderText = "Credenciado"
        ColunaED1.Name = "codCredenciado"
        ColunaED1.Width = 90
        ColunaED2.DataPropertyName = "tpOperacao"
        ColunaED2.HeaderText = "Operação"
        ColunaED2.Name = "tpOperacao"
        ColunaED2.Width = 80
        ColunaED3.DataPropertyName = "numero"
        ColunaED3.HeaderText = "Número"
        ColunaED3.Name = "numero"
        ColunaED3.Width = 80
        ColunaED4.DataPropertyName = "serie"
        ColunaED4.HeaderText = "Série"
        ColunaED4.Name = "serie"
        ColunaED4.Width = 50
        ColunaED5.DataPropertyName = "dthEmissao"
        ColunaED5.HeaderText = "Emissão"
        ColunaED5.Name = "dthEmissao"
        ColunaED5.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.data
        ColunaED5.Width = 80
        ColunaED6.DataPropertyName = "dthAutorizacao"
        ColunaED6.HeaderText = "Autorização"
        ColunaED6.Name = "dthAutorizacao"
        ColunaED6.Tag = NorteNix.Controls.Listas.BaseColunaED.enTypeTag.data
        ColunaED6.Width = 80
        ColunaED7.DataPropertyName = "valor"
        ColunaED7.HeaderText = "Valor"
        ColunaED7.Name = "valor"
        ColunaED7.Mascara = "#,##0.00"
        ColunaED7.Alinhamento = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        ColunaED7.Width = 90
        ColunaED8.DataPropertyName = "tpSituacao"
        ColunaED8.HeaderText = "Situação"
        ColunaED8.Name = "tpSituacao"
        ColunaED8.Width = 70
        ColunaED9.DataPropertyName = "chave"
        ColunaED9.HeaderText = "Chave NF-e"
        ColunaED9.Name = "chave"
        ColunaED9.Width = 300
        Me.dtgNotasFiscais.Colunas.AddRange(New NorteNix.Controls.Listas.ColunaED() {ColunaED1, ColunaED2, ColunaED3, ColunaED4, ColunaED5, ColunaED6, ColunaED7, ColunaED8, ColunaED9})
        Me.dtgNotasFiscais.ContadorPlural = "itens listados"
        Me.dtgNotasFiscais.ContadorSingular = "item listado"
        Me.dtgNotasFiscais.Controls.Add(Me.txtCnpj)
        Me.dtgNotasFiscais.Controls.Add(Me.txtDtInicio)
        Me.dtgNotasFiscais.Controls.Add(Me.txtDtFim)
        Me.dtgNotasFiscais.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgNotasFiscais.Location = New System.Drawing.Point(0, 0)
        Me.dtgNotasFiscais.Name = "dtgNotasFiscais"
        Me.dtgNotasFiscais.Size = New System.Drawing.Size(760, 480)
        Me.dtgNotasFiscais.TabIndex = 0
        '
        'txtCnpj
        '
        Me.txtCnpj.LabelText = "CNPJ:"
        Me.txtCnpj.LeftControl = 80
        Me.txtCnpj.Location = New System.Drawing.Point(12, 12)
        Me.txtCnpj.MaxLength = 14
        Me.txtCnpj.Size = New System.Drawing.Size(220, 20)
        Me.txtCnpj.SomenteMaiusculas = True
        Me.txtCnpj.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtCnpj.Name = "txtCnpj"
        Me.txtCnpj.TabIndex = 1
        '
        'txtDtInicio
        '
        Me.txtDtInicio.ExibeCalendario = True
        Me.txtDtInicio.LabelText = "Data Início:"
        Me.txtDtInicio.LeftControl = 80
        Me.txtDtInicio.Location = New System.Drawing.Point(12, 39)
        Me.txtDtInicio.Size = New System.Drawing.Size(190, 20)
        Me.txtDtInicio.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtInicio.Name = "txtDtInicio"
        Me.txtDtInicio.TabIndex = 2
        '
        'txtDtFim
        '
        Me.txtDtFim.ExibeCalendario = True
        Me.txtDtFim.LabelText = "Data Fim:"
        Me.txtDtFim.LeftControl = 80
        Me.txtDtFim.Location = New System.Drawing.Point(220, 39)
        Me.txtDtFim.Size = New System.Drawing.Size(190, 20)
        Me.txtDtFim.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.Data
        Me.txtDtFim.Name = "txtDtFim"
        Me.txtDtFim.TabIndex = 3
        '
        'FrmIntegracaoNotasFiscais
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 480)
        Me.Controls.Add(Me.dtgNotasFiscais)
        Me.MinimumSize = New System.Drawing.Size(284, 263)
        Me.Name = "FrmIntegracaoNotasFiscais"
        Me.Text = "Relatório de Integração de Notas Fiscais"
        Me.dtgNotasFiscais.ResumeLayout(False)
        Me.dtgNotasFiscais.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtgNotasFiscais As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents txtCnpj As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtDtInicio As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtDtFim As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
