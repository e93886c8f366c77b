Imports NorteNix.Util

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmItensNotaFiscalCompra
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
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.btnSalvarNovo = New NorteNix.Controls.Gerais.prButton
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton
        Me.pnlBotoes = New System.Windows.Forms.Panel
        Me.btnAdicionarEstrangeiro = New NorteNix.Controls.Gerais.prButton
        Me.btnAdicionar = New NorteNix.Controls.Gerais.prButton
        Me.btnRemover = New NorteNix.Controls.Gerais.prButton
        Me.btnEstoque = New NorteNix.Controls.Gerais.prButton
        Me.gbControl = New System.Windows.Forms.GroupBox
        Me.CdvTVGNFItens = New SELTETOR.CdvTVGItensNF
        Me.CdvNotaFiscalPesquisa = New SELTETOR.CdvNotaFiscalPesquisa
        Me.pnlBotoes.SuspendLayout()
        Me.gbControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.BotaoImprimirVisible = False
        Me.PrOkCancelarAjuda.CancelarEnabled = True
        Me.PrOkCancelarAjuda.CancelarText = "Fechar"
        Me.PrOkCancelarAjuda.FecharText = "Fechar"
        Me.PrOkCancelarAjuda.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.Maior
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(3, 11)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.OKEnabled = False
        Me.PrOkCancelarAjuda.OKText = "OK"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Vertical
        Me.PrOkCancelarAjuda.ReadOnly = False
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(75, 81)
        Me.PrOkCancelarAjuda.TabIndex = 0
        Me.PrOkCancelarAjuda.ToolTipText = ""
        '
        'btnSalvarNovo
        '
        Me.btnSalvarNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvarNovo.Enabled = False
        Me.btnSalvarNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvarNovo.Image = Nothing
        Me.btnSalvarNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.Location = New System.Drawing.Point(3, 147)
        Me.btnSalvarNovo.LockFormOnClick = False
        Me.btnSalvarNovo.Name = "btnSalvarNovo"
        Me.btnSalvarNovo.Size = New System.Drawing.Size(75, 34)
        Me.btnSalvarNovo.TabIndex = 2
        Me.btnSalvarNovo.Text = "Salvar e Novo"
        Me.btnSalvarNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvarNovo.ToolTipText = ""
        '
        'btnLimpar
        '
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.Enabled = False
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = Nothing
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(3, 290)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(75, 23)
        Me.btnLimpar.TabIndex = 6
        Me.btnLimpar.Text = "Limpar"
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvar.Enabled = False
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvar.Image = Nothing
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.Location = New System.Drawing.Point(3, 118)
        Me.btnSalvar.LockFormOnClick = False
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 23)
        Me.btnSalvar.TabIndex = 1
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.ToolTipText = ""
        '
        'pnlBotoes
        '
        Me.pnlBotoes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBotoes.Controls.Add(Me.btnAdicionarEstrangeiro)
        Me.pnlBotoes.Controls.Add(Me.btnAdicionar)
        Me.pnlBotoes.Controls.Add(Me.btnRemover)
        Me.pnlBotoes.Controls.Add(Me.PrOkCancelarAjuda)
        Me.pnlBotoes.Controls.Add(Me.btnEstoque)
        Me.pnlBotoes.Controls.Add(Me.btnLimpar)
        Me.pnlBotoes.Controls.Add(Me.btnSalvarNovo)
        Me.pnlBotoes.Controls.Add(Me.btnSalvar)
        Me.pnlBotoes.Location = New System.Drawing.Point(669, 1)
        Me.pnlBotoes.Name = "pnlBotoes"
        Me.pnlBotoes.Size = New System.Drawing.Size(79, 345)
        Me.pnlBotoes.TabIndex = 5
        '
        'btnAdicionarEstrangeiro
        '
        Me.btnAdicionarEstrangeiro.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionarEstrangeiro.Enabled = True
        Me.btnAdicionarEstrangeiro.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionarEstrangeiro.Image = Nothing
        Me.btnAdicionarEstrangeiro.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarEstrangeiro.Location = New System.Drawing.Point(3, 216)
        Me.btnAdicionarEstrangeiro.LockFormOnClick = False
        Me.btnAdicionarEstrangeiro.Name = "btnAdicionarEstrangeiro"
        Me.btnAdicionarEstrangeiro.Size = New System.Drawing.Size(75, 39)
        Me.btnAdicionarEstrangeiro.TabIndex = 4
        Me.btnAdicionarEstrangeiro.Text = "Adicionar Estrangeiro"
        Me.btnAdicionarEstrangeiro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionarEstrangeiro.ToolTipText = ""
        '
        'btnAdicionar
        '
        Me.btnAdicionar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdicionar.Enabled = False
        Me.btnAdicionar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAdicionar.Image = Nothing
        Me.btnAdicionar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.Location = New System.Drawing.Point(3, 187)
        Me.btnAdicionar.LockFormOnClick = False
        Me.btnAdicionar.Name = "btnAdicionar"
        Me.btnAdicionar.Size = New System.Drawing.Size(75, 23)
        Me.btnAdicionar.TabIndex = 3
        Me.btnAdicionar.Text = "Adicionar"
        Me.btnAdicionar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdicionar.ToolTipText = ""
        '
        'btnRemover
        '
        Me.btnRemover.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnRemover.Enabled = False
        Me.btnRemover.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnRemover.Image = Nothing
        Me.btnRemover.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.Location = New System.Drawing.Point(3, 261)
        Me.btnRemover.LockFormOnClick = False
        Me.btnRemover.Name = "btnRemover"
        Me.btnRemover.Size = New System.Drawing.Size(75, 23)
        Me.btnRemover.TabIndex = 5
        Me.btnRemover.Text = "Remover"
        Me.btnRemover.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnRemover.ToolTipText = ""
        '
        'btnEstoque
        '
        Me.btnEstoque.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnEstoque.Enabled = False
        Me.btnEstoque.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnEstoque.Image = Nothing
        Me.btnEstoque.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEstoque.Location = New System.Drawing.Point(3, 319)
        Me.btnEstoque.LockFormOnClick = False
        Me.btnEstoque.Name = "btnEstoque"
        Me.btnEstoque.Size = New System.Drawing.Size(75, 23)
        Me.btnEstoque.TabIndex = 7
        Me.btnEstoque.Text = "Estoque"
        Me.btnEstoque.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEstoque.ToolTipText = ""
        '
        'gbControl
        '
        Me.gbControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbControl.Controls.Add(Me.CdvTVGNFItens)
        Me.gbControl.Location = New System.Drawing.Point(6, 56)
        Me.gbControl.Name = "gbControl"
        Me.gbControl.Size = New System.Drawing.Size(655, 290)
        Me.gbControl.TabIndex = 8
        Me.gbControl.TabStop = False
        '
        'CdvTVGNFItens
        '
        Me.CdvTVGNFItens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CdvTVGNFItens.ErrorCol = 0
        Me.CdvTVGNFItens.Location = New System.Drawing.Point(3, 16)
        Me.CdvTVGNFItens.MinimumSize = New System.Drawing.Size(590, 0)
        Me.CdvTVGNFItens.Name = "CdvTVGNFItens"
        Me.CdvTVGNFItens.NotaFiscalED = Nothing
        Me.CdvTVGNFItens.RowIndex = 0
        Me.CdvTVGNFItens.SalvarEmAndamento = False
        Me.CdvTVGNFItens.Size = New System.Drawing.Size(649, 271)
        Me.CdvTVGNFItens.TabIndex = 0
        '
        'CdvNotaFiscalPesquisa
        '
        Me.CdvNotaFiscalPesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CdvNotaFiscalPesquisa.Location = New System.Drawing.Point(2, 4)
        Me.CdvNotaFiscalPesquisa.Name = "CdvNotaFiscalPesquisa"
        Me.CdvNotaFiscalPesquisa.Size = New System.Drawing.Size(662, 46)
        Me.CdvNotaFiscalPesquisa.TabIndex = 7
        '
        'FrmItensNotaFiscalCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 350)
        Me.Controls.Add(Me.gbControl)
        Me.Controls.Add(Me.CdvNotaFiscalPesquisa)
        Me.Controls.Add(Me.pnlBotoes)
        Me.Name = "FrmItensNotaFiscalCompra"
        Me.Text = "Sucatas da Nota Fiscal de Compra"
        Me.pnlBotoes.ResumeLayout(False)
        Me.gbControl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents btnSalvarNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents pnlBotoes As System.Windows.Forms.Panel
    Friend WithEvents btnAdicionar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnRemover As NorteNix.Controls.Gerais.prButton
    Friend WithEvents CdvNFSearch As SELTETOR.CdvNotaFiscalPesquisa
    Friend WithEvents CdvNotaFiscalPesquisa As SELTETOR.CdvNotaFiscalPesquisa
    Friend WithEvents gbControl As System.Windows.Forms.GroupBox
    Friend WithEvents CdvTVGNFItens As SELTETOR.CdvTVGItensNF
    Friend WithEvents btnEstoque As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAdicionarEstrangeiro As NorteNix.Controls.Gerais.prButton

End Class
