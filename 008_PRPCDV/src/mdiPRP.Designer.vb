<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mdiPRP
    Inherits NorteNix.MDI.Forms.BaseMDI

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
        Me.mnuAdministracao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCredenciado = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuJanela = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExtratoST = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorPecaComponente = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPeca = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuComponente = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuComponenteAdicional = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorMarcaModelo = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMarca = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMarcaModeloRenavam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModeloGenerico = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorVeiculo = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCadVeiculo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCadastro = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuComponentesAdicionais = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFavoritos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFavoritoMarca = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFavoritoTpVeiculo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFornecedor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGrupo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSubGrupo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorTabelasLocais = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTabelasLocais = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatorio = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatoriosDeApoioSucata = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatoriosDeApoioComponente = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorRelatorio = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSeparadorRelatorioValidacao = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRelatorioDesmonteComponente = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatorioDesmonteEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatorioDeOrdenacao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuValidacaoMarcaModelo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorValidacaoIntegracaoNFe = New System.Windows.Forms.ToolStripSeparator
        Me.mnuIntegracaoNotasFiscais = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSeparadorIntegracaoNFeSucatasEstr = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRelSucatasEstrangeiras = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRelatorioItensNfPendentes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEntrada = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNotaFiscalEntrada = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNotaFiscalRetorno = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCadastroEstoqueInicialSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEntradaPecas = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEstoqueEntradaPorSucata = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEstoqueEntradaPorComponente = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEstoquePorComponente = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVeiculoCertidao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEstoqueMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAvaliacaoEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExportarEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInventarioEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTransferenciaDeEstoque = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVenda = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNotaFiscalSaida = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSuporte = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPerformance = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRestricoes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTeste = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.LaudosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLaudoAvalicao = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVeiculo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInfoModelo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInfoVeiculo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultaNfe = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuConsultasSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCertificadoCredenciamento = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModulos = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCA = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuModSCAUsuario = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLibVer = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVerConMicro = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuVersao = New System.Windows.Forms.ToolStripMenuItem
        Me.Versão1000407ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuAdministracao
        '
        Me.mnuAdministracao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCredenciado, Me.mnuJanela, Me.mnuExtratoST, Me.mnuSeparadorPecaComponente, Me.mnuPeca, Me.mnuComponente, Me.mnuComponenteAdicional, Me.mnuSeparadorMarcaModelo, Me.mnuMarca, Me.mnuMarcaModeloRenavam, Me.mnuModeloGenerico, Me.mnuSeparadorVeiculo, Me.mnuCadVeiculo})
        Me.mnuAdministracao.Name = "mnuAdministracao"
        Me.mnuAdministracao.Size = New System.Drawing.Size(96, 20)
        Me.mnuAdministracao.Text = "A&dministração"
        Me.mnuAdministracao.Visible = False
        '
        'mnuCredenciado
        '
        Me.mnuCredenciado.Name = "mnuCredenciado"
        Me.mnuCredenciado.Size = New System.Drawing.Size(216, 22)
        Me.mnuCredenciado.Text = "Credenciado"
        '
        'mnuJanela
        '
        Me.mnuJanela.Name = "mnuJanela"
        Me.mnuJanela.Size = New System.Drawing.Size(216, 22)
        Me.mnuJanela.Text = "Janelas de Incidente"
        '
        'mnuExtratoST
        '
        Me.mnuExtratoST.Name = "mnuExtratoST"
        Me.mnuExtratoST.Size = New System.Drawing.Size(216, 22)
        Me.mnuExtratoST.Text = "Extrato Supervisão Técnica"
        '
        'mnuSeparadorPecaComponente
        '
        Me.mnuSeparadorPecaComponente.Name = "mnuSeparadorPecaComponente"
        Me.mnuSeparadorPecaComponente.Size = New System.Drawing.Size(213, 6)
        '
        'mnuPeca
        '
        Me.mnuPeca.Name = "mnuPeca"
        Me.mnuPeca.Size = New System.Drawing.Size(216, 22)
        Me.mnuPeca.Text = "&Peça"
        Me.mnuPeca.Visible = False
        '
        'mnuComponente
        '
        Me.mnuComponente.Name = "mnuComponente"
        Me.mnuComponente.Size = New System.Drawing.Size(216, 22)
        Me.mnuComponente.Text = "&Componente"
        Me.mnuComponente.Visible = False
        '
        'mnuComponenteAdicional
        '
        Me.mnuComponenteAdicional.Name = "mnuComponenteAdicional"
        Me.mnuComponenteAdicional.Size = New System.Drawing.Size(216, 22)
        Me.mnuComponenteAdicional.Text = "Componente Adicional"
        '
        'mnuSeparadorMarcaModelo
        '
        Me.mnuSeparadorMarcaModelo.Name = "mnuSeparadorMarcaModelo"
        Me.mnuSeparadorMarcaModelo.Size = New System.Drawing.Size(213, 6)
        '
        'mnuMarca
        '
        Me.mnuMarca.Name = "mnuMarca"
        Me.mnuMarca.Size = New System.Drawing.Size(216, 22)
        Me.mnuMarca.Text = "&Marca"
        Me.mnuMarca.Visible = False
        '
        'mnuMarcaModeloRenavam
        '
        Me.mnuMarcaModeloRenavam.Name = "mnuMarcaModeloRenavam"
        Me.mnuMarcaModeloRenavam.Size = New System.Drawing.Size(216, 22)
        Me.mnuMarcaModeloRenavam.Text = "&Marca / Modelo RENAVAM"
        Me.mnuMarcaModeloRenavam.Visible = False
        '
        'mnuModeloGenerico
        '
        Me.mnuModeloGenerico.Name = "mnuModeloGenerico"
        Me.mnuModeloGenerico.Size = New System.Drawing.Size(216, 22)
        Me.mnuModeloGenerico.Text = "Modelo Genérico"
        '
        'mnuSeparadorVeiculo
        '
        Me.mnuSeparadorVeiculo.Name = "mnuSeparadorVeiculo"
        Me.mnuSeparadorVeiculo.Size = New System.Drawing.Size(213, 6)
        '
        'mnuCadVeiculo
        '
        Me.mnuCadVeiculo.Name = "mnuCadVeiculo"
        Me.mnuCadVeiculo.Size = New System.Drawing.Size(216, 22)
        Me.mnuCadVeiculo.Text = "&Veículo"
        Me.mnuCadVeiculo.Visible = False
        '
        'mnuCadastro
        '
        Me.mnuCadastro.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuComponentesAdicionais, Me.mnuFavoritos, Me.mnuFornecedor, Me.mnuGrupo, Me.mnuSubGrupo, Me.mnuSeparadorTabelasLocais, Me.mnuTabelasLocais})
        Me.mnuCadastro.Name = "mnuCadastro"
        Me.mnuCadastro.Size = New System.Drawing.Size(66, 20)
        Me.mnuCadastro.Text = "&Cadastro"
        Me.mnuCadastro.Visible = False
        '
        'mnuComponentesAdicionais
        '
        Me.mnuComponentesAdicionais.Name = "mnuComponentesAdicionais"
        Me.mnuComponentesAdicionais.Size = New System.Drawing.Size(207, 22)
        Me.mnuComponentesAdicionais.Text = "Componentes Adicionais"
        '
        'mnuFavoritos
        '
        Me.mnuFavoritos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFavoritoMarca, Me.mnuFavoritoTpVeiculo})
        Me.mnuFavoritos.Name = "mnuFavoritos"
        Me.mnuFavoritos.Size = New System.Drawing.Size(207, 22)
        Me.mnuFavoritos.Text = "&Favoritos"
        Me.mnuFavoritos.Visible = False
        '
        'mnuFavoritoMarca
        '
        Me.mnuFavoritoMarca.Name = "mnuFavoritoMarca"
        Me.mnuFavoritoMarca.Size = New System.Drawing.Size(138, 22)
        Me.mnuFavoritoMarca.Text = "&Marca"
        Me.mnuFavoritoMarca.Visible = False
        '
        'mnuFavoritoTpVeiculo
        '
        Me.mnuFavoritoTpVeiculo.Name = "mnuFavoritoTpVeiculo"
        Me.mnuFavoritoTpVeiculo.Size = New System.Drawing.Size(138, 22)
        Me.mnuFavoritoTpVeiculo.Text = "&Tipo Veículo"
        Me.mnuFavoritoTpVeiculo.Visible = False
        '
        'mnuFornecedor
        '
        Me.mnuFornecedor.Name = "mnuFornecedor"
        Me.mnuFornecedor.Size = New System.Drawing.Size(207, 22)
        Me.mnuFornecedor.Text = "F&ornecedor"
        Me.mnuFornecedor.Visible = False
        '
        'mnuGrupo
        '
        Me.mnuGrupo.Name = "mnuGrupo"
        Me.mnuGrupo.Size = New System.Drawing.Size(207, 22)
        Me.mnuGrupo.Text = "Grupo"
        '
        'mnuSubGrupo
        '
        Me.mnuSubGrupo.Name = "mnuSubGrupo"
        Me.mnuSubGrupo.Size = New System.Drawing.Size(207, 22)
        Me.mnuSubGrupo.Text = "SubGrupo"
        '
        'mnuSeparadorTabelasLocais
        '
        Me.mnuSeparadorTabelasLocais.Name = "mnuSeparadorTabelasLocais"
        Me.mnuSeparadorTabelasLocais.Size = New System.Drawing.Size(204, 6)
        Me.mnuSeparadorTabelasLocais.Visible = False
        '
        'mnuTabelasLocais
        '
        Me.mnuTabelasLocais.Name = "mnuTabelasLocais"
        Me.mnuTabelasLocais.Size = New System.Drawing.Size(207, 22)
        Me.mnuTabelasLocais.Text = "Carregar Tabelas Locais"
        Me.mnuTabelasLocais.Visible = False
        '
        'mnuRelatorio
        '
        Me.mnuRelatorio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRelatoriosDeApoioSucata, Me.mnuRelatoriosDeApoioComponente, Me.mnuSeparadorRelatorio, Me.mnuRelatorioDesmonteComponente, Me.mnuRelatorioDesmonteEstoque, Me.mnuRelatorioDeOrdenacao, Me.mnuRelatorioItensNfPendentes, Me.mnuSeparadorRelatorioValidacao, Me.mnuValidacaoMarcaModelo, Me.mnuSeparadorValidacaoIntegracaoNFe, Me.mnuIntegracaoNotasFiscais, Me.mnuSeparadorIntegracaoNFeSucatasEstr, Me.mnuRelSucatasEstrangeiras})
        Me.mnuRelatorio.Name = "mnuRelatorio"
        Me.mnuRelatorio.Size = New System.Drawing.Size(66, 20)
        Me.mnuRelatorio.Text = "&Relatório"
        Me.mnuRelatorio.Visible = False
        '
        'mnuRelatoriosDeApoioSucata
        '
        Me.mnuRelatoriosDeApoioSucata.Name = "mnuRelatoriosDeApoioSucata"
        Me.mnuRelatoriosDeApoioSucata.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatoriosDeApoioSucata.Text = "Apoio por &Sucata"
        Me.mnuRelatoriosDeApoioSucata.Visible = False
        '
        'mnuRelatoriosDeApoioComponente
        '
        Me.mnuRelatoriosDeApoioComponente.Name = "mnuRelatoriosDeApoioComponente"
        Me.mnuRelatoriosDeApoioComponente.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatoriosDeApoioComponente.Text = "Apoio por &Componente"
        Me.mnuRelatoriosDeApoioComponente.Visible = False
        '
        'mnuSeparadorRelatorio
        '
        Me.mnuSeparadorRelatorio.Name = "mnuSeparadorRelatorio"
        Me.mnuSeparadorRelatorio.Size = New System.Drawing.Size(296, 6)
        Me.mnuSeparadorRelatorio.Visible = False
        '
        'mnuSeparadorRelatorioValidacao
        '
        Me.mnuSeparadorRelatorioValidacao.Name = "mnuSeparadorRelatorioValidacao"
        Me.mnuSeparadorRelatorioValidacao.Size = New System.Drawing.Size(296, 6)
        Me.mnuSeparadorRelatorioValidacao.Visible = False
        '
        'mnuRelatorioDesmonteComponente
        '
        Me.mnuRelatorioDesmonteComponente.Name = "mnuRelatorioDesmonteComponente"
        Me.mnuRelatorioDesmonteComponente.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatorioDesmonteComponente.Text = "Componentes Com Desmonte Obrigatório"
        Me.mnuRelatorioDesmonteComponente.Visible = False
        '
        'mnuRelatorioDesmonteEstoque
        '
        Me.mnuRelatorioDesmonteEstoque.Name = "mnuRelatorioDesmonteEstoque"
        Me.mnuRelatorioDesmonteEstoque.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatorioDesmonteEstoque.Text = "Itens de Estoque Com Desmonte Pendente"
        Me.mnuRelatorioDesmonteEstoque.Visible = False
        '
        'mnuRelatorioDeOrdenacao
        '
        Me.mnuRelatorioDeOrdenacao.Name = "mnuRelatorioDeOrdenacao"
        Me.mnuRelatorioDeOrdenacao.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatorioDeOrdenacao.Text = "Ordenação de Componentes"
        '
        'mnuValidacaoMarcaModelo
        '
        Me.mnuValidacaoMarcaModelo.Name = "mnuValidacaoMarcaModelo"
        Me.mnuValidacaoMarcaModelo.Size = New System.Drawing.Size(299, 22)
        Me.mnuValidacaoMarcaModelo.Text = "Validação Marca/Modelo"
        '
        'mnuSeparadorValidacaoIntegracaoNFe
        '
        Me.mnuSeparadorValidacaoIntegracaoNFe.Name = "mnuSeparadorValidacaoIntegracaoNFe"
        Me.mnuSeparadorValidacaoIntegracaoNFe.Size = New System.Drawing.Size(296, 6)
        Me.mnuSeparadorValidacaoIntegracaoNFe.Visible = False
        '
        'mnuIntegracaoNotasFiscais
        '
        Me.mnuIntegracaoNotasFiscais.Name = "mnuIntegracaoNotasFiscais"
        Me.mnuIntegracaoNotasFiscais.Size = New System.Drawing.Size(299, 22)
        Me.mnuIntegracaoNotasFiscais.Text = "Integração Notas Fiscais"
        Me.mnuIntegracaoNotasFiscais.Visible = False
        '
        'mnuSeparadorIntegracaoNFeSucatasEstr
        '
        Me.mnuSeparadorIntegracaoNFeSucatasEstr.Name = "mnuSeparadorIntegracaoNFeSucatasEstr"
        Me.mnuSeparadorIntegracaoNFeSucatasEstr.Size = New System.Drawing.Size(296, 6)
        Me.mnuSeparadorIntegracaoNFeSucatasEstr.Visible = False
        '
        'mnuRelSucatasEstrangeiras
        '
        Me.mnuRelSucatasEstrangeiras.Name = "mnuRelSucatasEstrangeiras"
        Me.mnuRelSucatasEstrangeiras.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelSucatasEstrangeiras.Text = "Sucatas Estrangeiras"
        Me.mnuRelSucatasEstrangeiras.Visible = False
        '
        'mnuRelatorioItensNfPendentes
        '
        Me.mnuRelatorioItensNfPendentes.Name = "mnuRelatorioItensNfPendentes"
        Me.mnuRelatorioItensNfPendentes.Size = New System.Drawing.Size(299, 22)
        Me.mnuRelatorioItensNfPendentes.Text = "Itens de Nota Pendentes"
        '
        'mnuEntrada
        '
        Me.mnuEntrada.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNotaFiscalEntrada, Me.mnuNotaFiscalRetorno, Me.mnuCadastroEstoqueInicialSep1, Me.mnuEntradaPecas, Me.ToolStripSeparator1, Me.mnuVeiculoCertidao})
        Me.mnuEntrada.Name = "mnuEntrada"
        Me.mnuEntrada.Size = New System.Drawing.Size(59, 20)
        Me.mnuEntrada.Text = "&Entrada"
        Me.mnuEntrada.Visible = False
        '
        'mnuNotaFiscalEntrada
        '
        Me.mnuNotaFiscalEntrada.Name = "mnuNotaFiscalEntrada"
        Me.mnuNotaFiscalEntrada.Size = New System.Drawing.Size(347, 22)
        Me.mnuNotaFiscalEntrada.Text = "&Nota Fiscal de Compra/Transferência/Devolução entre CDVs"
        '
        'mnuNotaFiscalRetorno
        '
        Me.mnuNotaFiscalRetorno.Name = "mnuNotaFiscalRetorno"
        Me.mnuNotaFiscalRetorno.Size = New System.Drawing.Size(347, 22)
        Me.mnuNotaFiscalRetorno.Text = "Nota Fiscal de Recusa/Devolução/Retorno Conserto"
        '
        'mnuCadastroEstoqueInicialSep1
        '
        Me.mnuCadastroEstoqueInicialSep1.Name = "mnuCadastroEstoqueInicialSep1"
        Me.mnuCadastroEstoqueInicialSep1.Size = New System.Drawing.Size(344, 6)
        '
        'mnuEntradaPecas
        '
        Me.mnuEntradaPecas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEstoqueEntradaPorSucata, Me.mnuEstoqueEntradaPorComponente, Me.mnuEstoquePorComponente})
        Me.mnuEntradaPecas.Name = "mnuEntradaPecas"
        Me.mnuEntradaPecas.Size = New System.Drawing.Size(347, 22)
        Me.mnuEntradaPecas.Text = "Entrada de &Peças"
        '
        'mnuEstoqueEntradaPorSucata
        '
        Me.mnuEstoqueEntradaPorSucata.Name = "mnuEstoqueEntradaPorSucata"
        Me.mnuEstoqueEntradaPorSucata.Size = New System.Drawing.Size(190, 22)
        Me.mnuEstoqueEntradaPorSucata.Text = "Por &Sucata"
        '
        'mnuEstoqueEntradaPorComponente
        '
        Me.mnuEstoqueEntradaPorComponente.Name = "mnuEstoqueEntradaPorComponente"
        Me.mnuEstoqueEntradaPorComponente.Size = New System.Drawing.Size(190, 22)
        Me.mnuEstoqueEntradaPorComponente.Text = "Por Componente(old)"
        Me.mnuEstoqueEntradaPorComponente.Visible = False
        '
        'mnuEstoquePorComponente
        '
        Me.mnuEstoquePorComponente.Name = "mnuEstoquePorComponente"
        Me.mnuEstoquePorComponente.Size = New System.Drawing.Size(190, 22)
        Me.mnuEstoquePorComponente.Text = "Por &Componentes"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(344, 6)
        '
        'mnuVeiculoCertidao
        '
        Me.mnuVeiculoCertidao.Name = "mnuVeiculoCertidao"
        Me.mnuVeiculoCertidao.Size = New System.Drawing.Size(347, 22)
        Me.mnuVeiculoCertidao.Text = "Certidão de Baixa"
        '
        'mnuEstoqueMenu
        '
        Me.mnuEstoqueMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEstoque, Me.mnuAvaliacaoEstoque, Me.mnuExportarEstoque, Me.mnuInventarioEstoque, Me.mnuTransferenciaDeEstoque})
        Me.mnuEstoqueMenu.Name = "mnuEstoqueMenu"
        Me.mnuEstoqueMenu.Size = New System.Drawing.Size(61, 20)
        Me.mnuEstoqueMenu.Text = "E&stoque"
        Me.mnuEstoqueMenu.Visible = False
        '
        'mnuEstoque
        '
        Me.mnuEstoque.Name = "mnuEstoque"
        Me.mnuEstoque.Size = New System.Drawing.Size(224, 22)
        Me.mnuEstoque.Text = "&Estoque"
        '
        'mnuAvaliacaoEstoque
        '
        Me.mnuAvaliacaoEstoque.Name = "mnuAvaliacaoEstoque"
        Me.mnuAvaliacaoEstoque.Size = New System.Drawing.Size(224, 22)
        Me.mnuAvaliacaoEstoque.Text = "Avaliacao de Estoque"
        '
        'mnuExportarEstoque
        '
        Me.mnuExportarEstoque.Name = "mnuExportarEstoque"
        Me.mnuExportarEstoque.Size = New System.Drawing.Size(224, 22)
        Me.mnuExportarEstoque.Text = "Exportar Posição do Estoque"
        Me.mnuExportarEstoque.Visible = False
        '
        'mnuInventarioEstoque
        '
        Me.mnuInventarioEstoque.Name = "mnuInventarioEstoque"
        Me.mnuInventarioEstoque.Size = New System.Drawing.Size(224, 22)
        Me.mnuInventarioEstoque.Text = "Inventário"
        Me.mnuInventarioEstoque.Visible = False
        '
        'mnuTransferenciaDeEstoque
        '
        Me.mnuTransferenciaDeEstoque.Name = "mnuTransferenciaDeEstoque"
        Me.mnuTransferenciaDeEstoque.Size = New System.Drawing.Size(224, 22)
        Me.mnuTransferenciaDeEstoque.Text = "Transferência de estoque"
        Me.mnuTransferenciaDeEstoque.Visible = False
        '
        'mnuVenda
        '
        Me.mnuVenda.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNotaFiscalSaida})
        Me.mnuVenda.Name = "mnuVenda"
        Me.mnuVenda.Size = New System.Drawing.Size(47, 20)
        Me.mnuVenda.Text = "&Saída"
        Me.mnuVenda.Visible = False
        '
        'mnuNotaFiscalSaida
        '
        Me.mnuNotaFiscalSaida.Name = "mnuNotaFiscalSaida"
        Me.mnuNotaFiscalSaida.Size = New System.Drawing.Size(342, 22)
        Me.mnuNotaFiscalSaida.Text = "&Nota Fiscal de Venda/Transferência/Envio Conserto"
        '
        'mnuSuporte
        '
        Me.mnuSuporte.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPerformance, Me.mnuRestricoes, Me.mnuTeste})
        Me.mnuSuporte.Name = "mnuSuporte"
        Me.mnuSuporte.Size = New System.Drawing.Size(60, 20)
        Me.mnuSuporte.Text = "Suporte"
        Me.mnuSuporte.Visible = False
        '
        'mnuPerformance
        '
        Me.mnuPerformance.Name = "mnuPerformance"
        Me.mnuPerformance.Size = New System.Drawing.Size(142, 22)
        Me.mnuPerformance.Text = "Performance"
        Me.mnuPerformance.Visible = False
        '
        'mnuRestricoes
        '
        Me.mnuRestricoes.Name = "mnuRestricoes"
        Me.mnuRestricoes.Size = New System.Drawing.Size(142, 22)
        Me.mnuRestricoes.Text = "Restricoes"
        '
        'mnuTeste
        '
        Me.mnuTeste.Name = "mnuTeste"
        Me.mnuTeste.Size = New System.Drawing.Size(142, 22)
        Me.mnuTeste.Text = "Teste"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAdministracao, Me.mnuCadastro, Me.mnuEntrada, Me.mnuRelatorio, Me.mnuEstoqueMenu, Me.LaudosToolStripMenuItem, Me.mnuVenda, Me.mnuVeiculo, Me.mnuSuporte, Me.mnuModulos, Me.mnuVersao})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 49)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(790, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LaudosToolStripMenuItem
        '
        Me.LaudosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLaudoAvalicao})
        Me.LaudosToolStripMenuItem.Name = "LaudosToolStripMenuItem"
        Me.LaudosToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.LaudosToolStripMenuItem.Text = "Laudos"
        '
        'mnuLaudoAvalicao
        '
        Me.mnuLaudoAvalicao.Name = "mnuLaudoAvalicao"
        Me.mnuLaudoAvalicao.Size = New System.Drawing.Size(236, 22)
        Me.mnuLaudoAvalicao.Text = "Laudo de avaliação de estoque"
        '
        'mnuVeiculo
        '
        Me.mnuVeiculo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuInfoModelo, Me.mnuInfoVeiculo, Me.mnuConsultaNfe, Me.mnuConsultasSep1, Me.mnuCertificadoCredenciamento})
        Me.mnuVeiculo.Name = "mnuVeiculo"
        Me.mnuVeiculo.Size = New System.Drawing.Size(71, 20)
        Me.mnuVeiculo.Text = "C&onsultas"
        Me.mnuVeiculo.Visible = False
        '
        'mnuInfoModelo
        '
        Me.mnuInfoModelo.Name = "mnuInfoModelo"
        Me.mnuInfoModelo.Size = New System.Drawing.Size(239, 22)
        Me.mnuInfoModelo.Text = "Informações de Modelo"
        Me.mnuInfoModelo.Visible = False
        '
        'mnuInfoVeiculo
        '
        Me.mnuInfoVeiculo.Name = "mnuInfoVeiculo"
        Me.mnuInfoVeiculo.Size = New System.Drawing.Size(239, 22)
        Me.mnuInfoVeiculo.Text = "Informações de Veículo"
        '
        'mnuConsultaNfe
        '
        Me.mnuConsultaNfe.Name = "mnuConsultaNfe"
        Me.mnuConsultaNfe.Size = New System.Drawing.Size(239, 22)
        Me.mnuConsultaNfe.Text = "Consulta NFe"
        '
        'mnuConsultasSep1
        '
        Me.mnuConsultasSep1.Name = "mnuConsultasSep1"
        Me.mnuConsultasSep1.Size = New System.Drawing.Size(236, 6)
        Me.mnuConsultasSep1.Visible = False
        '
        'mnuCertificadoCredenciamento
        '
        Me.mnuCertificadoCredenciamento.Name = "mnuCertificadoCredenciamento"
        Me.mnuCertificadoCredenciamento.Size = New System.Drawing.Size(239, 22)
        Me.mnuCertificadoCredenciamento.Text = "Certificado de Credenciamento"
        '
        'mnuModulos
        '
        Me.mnuModulos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuModSCA, Me.mnuLibVer})
        Me.mnuModulos.Name = "mnuModulos"
        Me.mnuModulos.Size = New System.Drawing.Size(66, 20)
        Me.mnuModulos.Text = "Módulos"
        Me.mnuModulos.Visible = False
        '
        'mnuModSCA
        '
        Me.mnuModSCA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuModSCAUsuario})
        Me.mnuModSCA.Name = "mnuModSCA"
        Me.mnuModSCA.Size = New System.Drawing.Size(208, 22)
        Me.mnuModSCA.Text = "Controle de Acesso (SOE)"
        '
        'mnuModSCAUsuario
        '
        Me.mnuModSCAUsuario.Name = "mnuModSCAUsuario"
        Me.mnuModSCAUsuario.Size = New System.Drawing.Size(180, 22)
        Me.mnuModSCAUsuario.Text = "Usuários"
        '
        'mnuLibVer
        '
        Me.mnuLibVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVerConMicro})
        Me.mnuLibVer.Name = "mnuLibVer"
        Me.mnuLibVer.Size = New System.Drawing.Size(208, 22)
        Me.mnuLibVer.Text = "LibVer"
        '
        'mnuVerConMicro
        '
        Me.mnuVerConMicro.Name = "mnuVerConMicro"
        Me.mnuVerConMicro.Size = New System.Drawing.Size(155, 22)
        Me.mnuVerConMicro.Text = "Consulta Micro"
        '
        'mnuVersao
        '
        Me.mnuVersao.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Versão1000407ToolStripMenuItem})
        Me.mnuVersao.Name = "mnuVersao"
        Me.mnuVersao.Size = New System.Drawing.Size(53, 20)
        Me.mnuVersao.Text = "Versão"
        Me.mnuVersao.Visible = False
        '
        'Versão1000407ToolStripMenuItem
        '
        Me.Versão1000407ToolStripMenuItem.Enabled = False
        Me.Versão1000407ToolStripMenuItem.Name = "Versão1000407ToolStripMenuItem"
        Me.Versão1000407ToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Dim VersMajor As Integer = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Major
        Dim VersMinor As Integer = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Minor
        Dim VersBuild As Integer = System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.Build
        Me.Versão1000407ToolStripMenuItem.Text = "Versão " + VersMajor.ToString + "." + VersMinor.ToString("D2") + "." + VersBuild.ToString("D4")
        '
        'mdiPRP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 469)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Location = New System.Drawing.Point(0, 49)
        Me.Name = "mdiPRP"
        Me.OpcoesMenuAplicacao = Me.MenuStrip1
        Me.Text = "Form1"
        Me.Controls.SetChildIndex(Me.MenuStrip1, 0)
        Me.Controls.SetChildIndex(Me.PictureSplash, 0)
        CType(Me.PictureSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuAdministracao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuComponente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMarca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMarcaModeloRenavam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPeca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCadastro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFavoritos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFavoritoMarca As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFavoritoTpVeiculo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFornecedor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatorio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatoriosDeApoioSucata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatoriosDeApoioComponente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEntrada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNotaFiscalEntrada As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCadastroEstoqueInicialSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEntradaPecas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEstoqueEntradaPorSucata As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEstoqueEntradaPorComponente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEstoquePorComponente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEstoqueMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVenda As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNotaFiscalSaida As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSuporte As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPerformance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuSeparadorRelatorio As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSeparadorRelatorioValidacao As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRelatorioDesmonteComponente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatorioDesmonteEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCadVeiculo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatorioDeOrdenacao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuValidacaoMarcaModelo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparadorValidacaoIntegracaoNFe As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuIntegracaoNotasFiscais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparadorIntegracaoNFeSucatasEstr As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRelSucatasEstrangeiras As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuComponentesAdicionais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGrupo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSubGrupo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVeiculo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInfoModelo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCredenciado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInfoVeiculo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModulos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModSCA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModSCAUsuario As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAvaliacaoEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNotaFiscalRetorno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuComponenteAdicional As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuModeloGenerico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparadorPecaComponente As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSeparadorMarcaModelo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSeparadorVeiculo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRestricoes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaudosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLaudoAvalicao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportarEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInventarioEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSeparadorTabelasLocais As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuTabelasLocais As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuJanela As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVersao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Versão1000407ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVeiculoCertidao As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLibVer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVerConMicro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultasSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuCertificadoCredenciamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRelatorioItensNfPendentes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTransferenciaDeEstoque As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExtratoST As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultaNfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTeste As System.Windows.Forms.ToolStripMenuItem

End Class
