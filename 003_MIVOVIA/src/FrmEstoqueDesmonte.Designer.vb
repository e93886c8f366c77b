<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueDesmonte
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
        Me.gbComponente = New System.Windows.Forms.GroupBox()
        Me.prComponente = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.gbInformacoes = New System.Windows.Forms.GroupBox()
        Me.prAnoModelo = New NorteNix.Controls.Gerais.prMask()
        Me.prModelo = New NorteNix.Controls.Gerais.prMask()
        Me.prTpVeiculo = New NorteNix.Controls.Gerais.prMask()
        Me.prMarca = New NorteNix.Controls.Gerais.prMask()
        Me.prPlaca = New NorteNix.Controls.Gerais.prMask()
        Me.cbDesmonteTotal = New System.Windows.Forms.CheckBox()
        Me.lblOBS = New System.Windows.Forms.Label()
        Me.CdvTVGDesmonte = New SELTETOR.CdvTVGDesmonte()
        Me.gbComponente.SuspendLayout()
        Me.gbInformacoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbComponente
        '
        Me.gbComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbComponente.Controls.Add(Me.prComponente)
        Me.gbComponente.Location = New System.Drawing.Point(12, 91)
        Me.gbComponente.Name = "gbComponente"
        Me.gbComponente.Size = New System.Drawing.Size(519, 47)
        Me.gbComponente.TabIndex = 0
        Me.gbComponente.TabStop = False
        Me.gbComponente.Text = "Componente selecionado"
        '
        'prComponente
        '
        Me.prComponente.AcceptsReturn = False
        Me.prComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prComponente.CaracteresAceitos = ""
        Me.prComponente.CaracteresNaoAceitos = ""
        Me.prComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prComponente.LabelText = "Componente:"
        Me.prComponente.LeftControl = 80
        Me.prComponente.Location = New System.Drawing.Point(6, 19)
        Me.prComponente.Mask = ""
        Me.prComponente.MaxLength = 0
        Me.prComponente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prComponente.Multiline = False
        Me.prComponente.Name = "prComponente"
        Me.prComponente.NoBorderReadOnly = True
        Me.prComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prComponente.ReadOnly = True
        Me.prComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prComponente.SelTextNoFoco = False
        Me.prComponente.Size = New System.Drawing.Size(507, 20)
        Me.prComponente.SomenteMaiusculas = True
        Me.prComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prComponente.TabIndex = 0
        Me.prComponente.TabStop = False
        Me.prComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prComponente.TextMask = ""
        Me.prComponente.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prComponente.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Grande
        Me.prOk.Location = New System.Drawing.Point(537, 17)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = False
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 81)
        Me.prOk.TabIndex = 1
        Me.prOk.ToolTipText = ""
        '
        'gbInformacoes
        '
        Me.gbInformacoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbInformacoes.Controls.Add(Me.prAnoModelo)
        Me.gbInformacoes.Controls.Add(Me.prModelo)
        Me.gbInformacoes.Controls.Add(Me.prTpVeiculo)
        Me.gbInformacoes.Controls.Add(Me.prMarca)
        Me.gbInformacoes.Controls.Add(Me.prPlaca)
        Me.gbInformacoes.Location = New System.Drawing.Point(12, 12)
        Me.gbInformacoes.Name = "gbInformacoes"
        Me.gbInformacoes.Size = New System.Drawing.Size(519, 73)
        Me.gbInformacoes.TabIndex = 2
        Me.gbInformacoes.TabStop = False
        Me.gbInformacoes.Text = "Informações do Veículo"
        '
        'prAnoModelo
        '
        Me.prAnoModelo.AcceptsReturn = False
        Me.prAnoModelo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prAnoModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prAnoModelo.CaracteresAceitos = ""
        Me.prAnoModelo.CaracteresNaoAceitos = ""
        Me.prAnoModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prAnoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prAnoModelo.LabelText = "Ano Modelo:"
        Me.prAnoModelo.LeftControl = 80
        Me.prAnoModelo.Location = New System.Drawing.Point(397, 19)
        Me.prAnoModelo.Mask = ""
        Me.prAnoModelo.MaxLength = 0
        Me.prAnoModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prAnoModelo.Multiline = False
        Me.prAnoModelo.Name = "prAnoModelo"
        Me.prAnoModelo.NoBorderReadOnly = True
        Me.prAnoModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prAnoModelo.ReadOnly = True
        Me.prAnoModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prAnoModelo.SelTextNoFoco = False
        Me.prAnoModelo.Size = New System.Drawing.Size(116, 20)
        Me.prAnoModelo.SomenteMaiusculas = True
        Me.prAnoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prAnoModelo.TabIndex = 4
        Me.prAnoModelo.TabStop = False
        Me.prAnoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prAnoModelo.TextMask = ""
        Me.prAnoModelo.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prAnoModelo.ToolTipText = ""
        '
        'prModelo
        '
        Me.prModelo.AcceptsReturn = False
        Me.prModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prModelo.CaracteresAceitos = ""
        Me.prModelo.CaracteresNaoAceitos = ""
        Me.prModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prModelo.LabelText = "Modelo:"
        Me.prModelo.LeftControl = 55
        Me.prModelo.Location = New System.Drawing.Point(213, 45)
        Me.prModelo.Mask = ""
        Me.prModelo.MaxLength = 0
        Me.prModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prModelo.Multiline = False
        Me.prModelo.Name = "prModelo"
        Me.prModelo.NoBorderReadOnly = True
        Me.prModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prModelo.ReadOnly = True
        Me.prModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prModelo.SelTextNoFoco = False
        Me.prModelo.Size = New System.Drawing.Size(300, 20)
        Me.prModelo.SomenteMaiusculas = True
        Me.prModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prModelo.TabIndex = 3
        Me.prModelo.TabStop = False
        Me.prModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prModelo.TextMask = ""
        Me.prModelo.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prModelo.ToolTipText = ""
        '
        'prTpVeiculo
        '
        Me.prTpVeiculo.AcceptsReturn = False
        Me.prTpVeiculo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prTpVeiculo.CaracteresAceitos = ""
        Me.prTpVeiculo.CaracteresNaoAceitos = ""
        Me.prTpVeiculo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prTpVeiculo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prTpVeiculo.LabelText = "Tipo Veículo:"
        Me.prTpVeiculo.LeftControl = 80
        Me.prTpVeiculo.Location = New System.Drawing.Point(6, 45)
        Me.prTpVeiculo.Mask = ""
        Me.prTpVeiculo.MaxLength = 0
        Me.prTpVeiculo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prTpVeiculo.Multiline = False
        Me.prTpVeiculo.Name = "prTpVeiculo"
        Me.prTpVeiculo.NoBorderReadOnly = True
        Me.prTpVeiculo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prTpVeiculo.ReadOnly = True
        Me.prTpVeiculo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prTpVeiculo.SelTextNoFoco = False
        Me.prTpVeiculo.Size = New System.Drawing.Size(201, 20)
        Me.prTpVeiculo.SomenteMaiusculas = True
        Me.prTpVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prTpVeiculo.TabIndex = 2
        Me.prTpVeiculo.TabStop = False
        Me.prTpVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prTpVeiculo.TextMask = ""
        Me.prTpVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prTpVeiculo.ToolTipText = ""
        '
        'prMarca
        '
        Me.prMarca.AcceptsReturn = False
        Me.prMarca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prMarca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prMarca.CaracteresAceitos = ""
        Me.prMarca.CaracteresNaoAceitos = ""
        Me.prMarca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prMarca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prMarca.LabelText = "Marca:"
        Me.prMarca.LeftControl = 50
        Me.prMarca.Location = New System.Drawing.Point(213, 19)
        Me.prMarca.Mask = ""
        Me.prMarca.MaxLength = 0
        Me.prMarca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prMarca.Multiline = False
        Me.prMarca.Name = "prMarca"
        Me.prMarca.NoBorderReadOnly = True
        Me.prMarca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prMarca.ReadOnly = True
        Me.prMarca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prMarca.SelTextNoFoco = False
        Me.prMarca.Size = New System.Drawing.Size(178, 20)
        Me.prMarca.SomenteMaiusculas = True
        Me.prMarca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prMarca.TabIndex = 1
        Me.prMarca.TabStop = False
        Me.prMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prMarca.TextMask = ""
        Me.prMarca.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prMarca.ToolTipText = ""
        '
        'prPlaca
        '
        Me.prPlaca.AcceptsReturn = False
        Me.prPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prPlaca.CaracteresAceitos = ""
        Me.prPlaca.CaracteresNaoAceitos = ""
        Me.prPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prPlaca.LabelText = "Placa/Chassi:"
        Me.prPlaca.LeftControl = 78
        Me.prPlaca.Location = New System.Drawing.Point(6, 19)
        Me.prPlaca.Mask = ""
        Me.prPlaca.MaxLength = 0
        Me.prPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prPlaca.Multiline = False
        Me.prPlaca.Name = "prPlaca"
        Me.prPlaca.NoBorderReadOnly = True
        Me.prPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prPlaca.ReadOnly = True
        Me.prPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prPlaca.SelTextNoFoco = False
        Me.prPlaca.Size = New System.Drawing.Size(201, 20)
        Me.prPlaca.SomenteMaiusculas = True
        Me.prPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Tudo
        Me.prPlaca.TabIndex = 0
        Me.prPlaca.TabStop = False
        Me.prPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prPlaca.TextMask = ""
        Me.prPlaca.Tipo = NorteNix.Controls.TipoDigitacao.Exibicao
        Me.prPlaca.ToolTipText = ""
        '
        'cbDesmonteTotal
        '
        Me.cbDesmonteTotal.AutoSize = True
        Me.cbDesmonteTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbDesmonteTotal.Location = New System.Drawing.Point(12, 144)
        Me.cbDesmonteTotal.Name = "cbDesmonteTotal"
        Me.cbDesmonteTotal.Size = New System.Drawing.Size(310, 17)
        Me.cbDesmonteTotal.TabIndex = 3
        Me.cbDesmonteTotal.Text = "Desmonte total do COMPONENTE SELECIONADO"
        Me.cbDesmonteTotal.UseVisualStyleBackColor = True
        '
        'lblOBS
        '
        Me.lblOBS.AutoSize = True
        Me.lblOBS.Location = New System.Drawing.Point(9, 164)
        Me.lblOBS.Name = "lblOBS"
        Me.lblOBS.Size = New System.Drawing.Size(502, 13)
        Me.lblOBS.TabIndex = 4
        Me.lblOBS.Text = "OBS: Desmontar um componente PRINCIPAL acarretará no desmonte TOTAL do component" & _
            "e originário."
        '
        'CdvTVGDesmonte
        '
        Me.CdvTVGDesmonte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CdvTVGDesmonte.ErrorCol = 0
        Me.CdvTVGDesmonte.Location = New System.Drawing.Point(12, 180)
        Me.CdvTVGDesmonte.Name = "CdvTVGDesmonte"
        Me.CdvTVGDesmonte.NotaFiscalED = Nothing
        Me.CdvTVGDesmonte.RowIndex = 0
        Me.CdvTVGDesmonte.Size = New System.Drawing.Size(600, 418)
        Me.CdvTVGDesmonte.TabIndex = 5
        '
        'FrmEstoqueDesmonte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 610)
        Me.Controls.Add(Me.CdvTVGDesmonte)
        Me.Controls.Add(Me.lblOBS)
        Me.Controls.Add(Me.cbDesmonteTotal)
        Me.Controls.Add(Me.gbInformacoes)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.gbComponente)
        Me.Name = "FrmEstoqueDesmonte"
        Me.Text = "Desmonte"
        Me.gbComponente.ResumeLayout(False)
        Me.gbInformacoes.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbComponente As System.Windows.Forms.GroupBox
    Friend WithEvents prComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbInformacoes As System.Windows.Forms.GroupBox
    Friend WithEvents prPlaca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prTpVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prAnoModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbDesmonteTotal As System.Windows.Forms.CheckBox
    Friend WithEvents lblOBS As System.Windows.Forms.Label
    Friend WithEvents CdvTVGDesmonte As SELTETOR.CdvTVGDesmonte
End Class
