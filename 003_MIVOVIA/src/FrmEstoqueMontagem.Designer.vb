<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueMontagem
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
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.gbComponente = New System.Windows.Forms.GroupBox
        Me.prComponente = New NorteNix.Controls.Gerais.prMask
        Me.prSituacao = New NorteNix.Controls.Gerais.prMask
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CdvTVGMontagem = New SELTETOR.CdvTVGMontagem
        Me.brtAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbInformacoes = New System.Windows.Forms.GroupBox
        Me.prAnoModelo = New NorteNix.Controls.Gerais.prMask
        Me.prModelo = New NorteNix.Controls.Gerais.prMask
        Me.prTpVeiculo = New NorteNix.Controls.Gerais.prMask
        Me.prMarca = New NorteNix.Controls.Gerais.prMask
        Me.prPlaca = New NorteNix.Controls.Gerais.prMask
        Me.gbComponente.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.gbInformacoes.SuspendLayout()
        Me.SuspendLayout()
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BackColor = System.Drawing.Color.Transparent
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Pequeno
        Me.prOk.Location = New System.Drawing.Point(537, 17)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = False
        Me.prOk.OKText = "Salvar"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(75, 81)
        Me.prOk.TabIndex = 1
        Me.prOk.ToolTipText = ""
        '
        'gbComponente
        '
        Me.gbComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbComponente.Controls.Add(Me.prComponente)
        Me.gbComponente.Controls.Add(Me.prSituacao)
        Me.gbComponente.Location = New System.Drawing.Point(12, 91)
        Me.gbComponente.Name = "gbComponente"
        Me.gbComponente.Size = New System.Drawing.Size(519, 75)
        Me.gbComponente.TabIndex = 2
        Me.gbComponente.TabStop = False
        Me.gbComponente.Text = "Componente Selecionado"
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
        Me.prComponente.LeftControl = 75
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
        Me.prComponente.Size = New System.Drawing.Size(390, 20)
        Me.prComponente.SomenteMaiusculas = True
        Me.prComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prComponente.TabIndex = 13
        Me.prComponente.TabStop = False
        Me.prComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prComponente.TextMask = ""
        Me.prComponente.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.prComponente.ToolTipText = ""
        '
        'prSituacao
        '
        Me.prSituacao.AcceptsReturn = False
        Me.prSituacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prSituacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prSituacao.CaracteresAceitos = ""
        Me.prSituacao.CaracteresNaoAceitos = ""
        Me.prSituacao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.prSituacao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prSituacao.LabelText = "Situação:"
        Me.prSituacao.LeftControl = 55
        Me.prSituacao.Location = New System.Drawing.Point(6, 45)
        Me.prSituacao.Mask = ""
        Me.prSituacao.MaxLength = 0
        Me.prSituacao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prSituacao.Multiline = False
        Me.prSituacao.Name = "prSituacao"
        Me.prSituacao.NoBorderReadOnly = True
        Me.prSituacao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.prSituacao.ReadOnly = True
        Me.prSituacao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.prSituacao.SelTextNoFoco = False
        Me.prSituacao.Size = New System.Drawing.Size(300, 20)
        Me.prSituacao.SomenteMaiusculas = True
        Me.prSituacao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prSituacao.TabIndex = 10
        Me.prSituacao.TabStop = False
        Me.prSituacao.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prSituacao.TextMask = ""
        Me.prSituacao.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.prSituacao.ToolTipText = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.CdvTVGMontagem)
        Me.Panel1.Location = New System.Drawing.Point(11, 172)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(520, 324)
        Me.Panel1.TabIndex = 5
        '
        'CdvTVGMontagem
        '
        Me.CdvTVGMontagem.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CdvTVGMontagem.ErrorCol = 0
        Me.CdvTVGMontagem.Location = New System.Drawing.Point(6, 3)
        Me.CdvTVGMontagem.Name = "CdvTVGMontagem"
        Me.CdvTVGMontagem.NotaFiscalED = Nothing
        Me.CdvTVGMontagem.RowIndex = 0
        Me.CdvTVGMontagem.Size = New System.Drawing.Size(513, 319)
        Me.CdvTVGMontagem.TabIndex = 0
        '
        'brtAdicionar
        '
        Me.brtAdicionar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.brtAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.brtAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.brtAdicionar.Image = Nothing
        Me.brtAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.brtAdicionar.Location = New System.Drawing.Point(536, 175)
        Me.brtAdicionar.LockFormOnClick = False
        Me.brtAdicionar.Name = "brtAdicionar"
        Me.brtAdicionar.Size = New System.Drawing.Size(76, 23)
        Me.brtAdicionar.TabIndex = 17
        Me.brtAdicionar.Text = "Adicionar"
        Me.brtAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.brtAdicionar.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = Nothing
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(537, 204)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 15
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = Nothing
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(537, 233)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 16
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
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
        Me.gbInformacoes.Location = New System.Drawing.Point(13, 12)
        Me.gbInformacoes.Name = "gbInformacoes"
        Me.gbInformacoes.Size = New System.Drawing.Size(519, 73)
        Me.gbInformacoes.TabIndex = 18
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
        Me.prAnoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prAnoModelo.TabIndex = 4
        Me.prAnoModelo.TabStop = False
        Me.prAnoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prAnoModelo.TextMask = ""
        Me.prAnoModelo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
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
        Me.prModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prModelo.TabIndex = 3
        Me.prModelo.TabStop = False
        Me.prModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prModelo.TextMask = ""
        Me.prModelo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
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
        Me.prTpVeiculo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prTpVeiculo.TabIndex = 2
        Me.prTpVeiculo.TabStop = False
        Me.prTpVeiculo.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prTpVeiculo.TextMask = ""
        Me.prTpVeiculo.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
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
        Me.prMarca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prMarca.TabIndex = 1
        Me.prMarca.TabStop = False
        Me.prMarca.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prMarca.TextMask = ""
        Me.prMarca.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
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
        Me.prPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Todos
        Me.prPlaca.TabIndex = 0
        Me.prPlaca.TabStop = False
        Me.prPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.left
        Me.prPlaca.TextMask = ""
        Me.prPlaca.Tipo = NorteNix.Controls.TipoDigitacao.AlfaNumerico
        Me.prPlaca.ToolTipText = ""
        '
        'FrmEstoqueMontagem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 501)
        Me.Controls.Add(Me.gbInformacoes)
        Me.Controls.Add(Me.brtAdicionar)
        Me.Controls.Add(Me.btnRemover)
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.gbComponente)
        Me.Controls.Add(Me.prOk)
        Me.Name = "FrmEstoqueMontagem"
        Me.Text = "Montagem"
        Me.gbComponente.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.gbInformacoes.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents gbComponente As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CdvTVGMontagem As SELTETOR.CdvTVGMontagem
    Friend WithEvents brtAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents prSituacao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents gbInformacoes As System.Windows.Forms.GroupBox
    Friend WithEvents prAnoModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prTpVeiculo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prMarca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prPlaca As NorteNix.Controls.Gerais.prMask
End Class
