Partial Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

    Friend WithEvents dtgEstoque As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents cbCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnCredenciado As System.Windows.Forms.Panel
    Friend WithEvents gbSituacao As System.Windows.Forms.GroupBox
    Friend WithEvents rbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rbInativos As System.Windows.Forms.RadioButton
    Friend WithEvents rbAtivos As System.Windows.Forms.RadioButton
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents cbValidadoRT As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents pnFiltros As System.Windows.Forms.Panel

    Friend WithEvents cbMarcarTodos As System.Windows.Forms.CheckBox
    Friend WithEvents tabPesquisa As System.Windows.Forms.TabControl
    Friend WithEvents tpPadrao As System.Windows.Forms.TabPage
    Friend WithEvents gbEstoque As System.Windows.Forms.GroupBox
    Friend WithEvents cbEstoqueSituacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbOriginarioSequencial As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtEstoqueComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbSituacaoEtiqueta As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbAcoplado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbEstoqueSequencial As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbEstoqueComponente As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents CdvVeiculo As SELTETOR.CdvVeiculo
    Friend WithEvents tpNotaFiscal As System.Windows.Forms.TabPage
    Friend WithEvents CdvNotaFiscalCompra As SELTETOR.CdvNotaFiscalCompra
    Friend WithEvents tpMaisFiltros As System.Windows.Forms.TabPage
    Friend WithEvents CdvFornecedor As SELTETOR.CdvFornecedor
    Friend WithEvents gbOutrasOpcoes As System.Windows.Forms.GroupBox
    Friend WithEvents dhEstoquePeriodoEntrada As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dhEstoqueAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents chkNomeReduzido As System.Windows.Forms.CheckBox
    Friend WithEvents txtEstoqueSeqDe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtEstoqueSeqAte As NorteNix.Controls.Gerais.prMask
    Friend WithEvents rbExcluidos As System.Windows.Forms.RadioButton
    Friend WithEvents cbRecond As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbInaptas As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents tpNotaSaida As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dthPeriodoSaidaAte As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents dthPeriodoSaidaDe As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents txtSerieNfeVenda As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumeroNfeVenda As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtChaveNfeVenda As NorteNix.Controls.Gerais.prMask
    Friend WithEvents cbNFVBaixado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cbNFVReservado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents chkDesmontado As System.Windows.Forms.CheckBox
    Friend WithEvents txtObsEstoque As NorteNix.Controls.Gerais.prMask
    Friend WithEvents chkControlado As System.Windows.Forms.CheckBox
    Friend WithEvents cbPatio As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents tpAtalhos As System.Windows.Forms.TabPage
    Friend WithEvents gbAtalhos As System.Windows.Forms.GroupBox
    Friend WithEvents btNaoAceitosC As System.Windows.Forms.Button
    Friend WithEvents btEtiquetasPendentesC As System.Windows.Forms.Button
End Class
