<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstoqueEntradaInserviveis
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
        Me.components = New System.ComponentModel.Container
        Me.CdvTVGNFSearch = New SELTETOR.CdvTVGNFSearch
        Me.cbTipoVeiculo = New NorteNix.Controls.Gerais.prCombo
        Me.cbComponente = New NorteNix.Controls.Gerais.prCombo
        Me.txtQuantidade = New NorteNix.Controls.Gerais.prMask
        Me.txtObs = New NorteNix.Controls.Gerais.prMask
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.prValidacoes = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.SuspendLayout()
        '
        'CdvTVGNFSearch
        '
        Me.CdvTVGNFSearch.Location = New System.Drawing.Point(2, 4)
        Me.CdvTVGNFSearch.Name = "CdvTVGNFSearch"
        Me.CdvTVGNFSearch.Size = New System.Drawing.Size(662, 46)
        Me.CdvTVGNFSearch.TabIndex = 0
        '
        'cbTipoVeiculo
        '
        Me.cbTipoVeiculo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTipoVeiculo.LabelText = "Tipo Veículo:"
        Me.cbTipoVeiculo.LeftControl = 75
        Me.cbTipoVeiculo.Location = New System.Drawing.Point(17, 60)
        Me.cbTipoVeiculo.Name = "cbTipoVeiculo"
        Me.cbTipoVeiculo.Size = New System.Drawing.Size(321, 21)
        Me.cbTipoVeiculo.Sorted = True
        Me.cbTipoVeiculo.TabIndex = 1
        '
        'cbComponente
        '
        Me.cbComponente.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbComponente.LabelText = "Componente:"
        Me.cbComponente.LeftControl = 75
        Me.cbComponente.Location = New System.Drawing.Point(17, 87)
        Me.cbComponente.Name = "cbComponente"
        Me.cbComponente.Size = New System.Drawing.Size(400, 21)
        Me.cbComponente.Sorted = True
        Me.cbComponente.TabIndex = 2
        '
        'txtQuantidade
        '
        Me.txtQuantidade.LabelText = "Quantidade:"
        Me.txtQuantidade.LeftControl = 75
        Me.txtQuantidade.Location = New System.Drawing.Point(17, 114)
        Me.txtQuantidade.MaxLength = 4
        Me.txtQuantidade.Name = "txtQuantidade"
        Me.txtQuantidade.Size = New System.Drawing.Size(130, 20)
        Me.txtQuantidade.TabIndex = 3
        Me.txtQuantidade.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        '
        'txtObs
        '
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 75
        Me.txtObs.Location = New System.Drawing.Point(17, 140)
        Me.txtObs.MaxLength = 200
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(560, 20)
        Me.txtObs.TabIndex = 4
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Pequeno
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(670, 60)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKText = "Salvar"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 5
        '
        'frmEstoqueEntradaInserviveis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 170)
        Me.Controls.Add(Me.CdvTVGNFSearch)
        Me.Controls.Add(Me.cbTipoVeiculo)
        Me.Controls.Add(Me.cbComponente)
        Me.Controls.Add(Me.txtQuantidade)
        Me.Controls.Add(Me.txtObs)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Name = "frmEstoqueEntradaInserviveis"
        Me.Text = "Entrada de Inservíveis"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CdvTVGNFSearch As SELTETOR.CdvTVGNFSearch
    Friend WithEvents cbTipoVeiculo As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtQuantidade As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObs As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacoes As NorteNix.Controls.Wizards.PRErrorProvider
End Class
