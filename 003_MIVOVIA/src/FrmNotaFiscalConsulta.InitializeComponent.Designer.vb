Partial Class FrmNotaFiscalConsulta
    Inherits System.Windows.Forms.Form

    'NOTE: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelChaveNfe = New System.Windows.Forms.Label()
        Me.txtChavePesquisa = New System.Windows.Forms.TextBox()
        Me.btnPesquisar = New System.Windows.Forms.Button()
        Me.lblProcesso = New System.Windows.Forms.Label()
        Me.txtDanfeProcesso = New System.Windows.Forms.TextBox()
        Me.txtDanfeNaturezaOperacao = New System.Windows.Forms.TextBox()
        Me.lblNaturezaOperacao = New System.Windows.Forms.Label()
        Me.lblCnpjCpf = New System.Windows.Forms.Label()
        Me.lblIdentificacaoEmitente = New System.Windows.Forms.Label()
        Me.txtDanfeProtocoloAutorizacao = New System.Windows.Forms.TextBox()
        Me.lblProtocolo = New System.Windows.Forms.Label()
        Me.txtDanfeNumero = New System.Windows.Forms.TextBox()
        Me.lblNumero = New System.Windows.Forms.Label()
        Me.txtDanfeIdentificacaoEmitente = New System.Windows.Forms.TextBox()
        Me.txtDanfeCnpjCpf = New System.Windows.Forms.TextBox()
        Me.txtDanfeEntradaSaida = New System.Windows.Forms.TextBox()
        Me.txtDanfeSerie = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDestMunicipio = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDestCep = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDestEmissao = New System.Windows.Forms.TextBox()
        Me.txtDestBairro = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDestEndereco = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDestCnpj = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDestNome = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDestDataSai = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDestHoraSai = New System.Windows.Forms.TextBox()
        Me.txtDestUf = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDestFone = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtDestInscEst = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpDanfe = New System.Windows.Forms.TabPage()
        Me.tpDestinatario = New System.Windows.Forms.TabPage()
        Me.tpImposto = New System.Windows.Forms.TabPage()
        Me.txtImpValTotNota = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtImpValCofins = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtImpValTotTrib = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtImpValIcmsUfDest = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtImpValTotIpi = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtImpOutras = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtImpDesconto = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtImpValSeguro = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtImpValFrete = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtImpValTotProd = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtImpValPis = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtImpValFcp = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtImpValIcmsUfRemet = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtImpValImpImport = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtImpValIcmsSt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtImpBcIcmsSt = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtImpValorIcms = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtImpBcIcms = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tpTransportador = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtTranspPesoLiquido = New System.Windows.Forms.TextBox()
        Me.txtTranspCnpj = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtTranspUfPlaca = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtTranspPlaca = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtTranspNumeracao = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtTranspNome = New System.Windows.Forms.TextBox()
        Me.txtTranspMarca = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtTranspFrete = New System.Windows.Forms.TextBox()
        Me.txtTranspUf = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTranspEndereco = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTranspPesoBruto = New System.Windows.Forms.TextBox()
        Me.txtTranspMunicipio = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtTranspAntt = New System.Windows.Forms.TextBox()
        Me.txtTranspInscEstad = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtTranspEspecie = New System.Windows.Forms.TextBox()
        Me.txtTranspQuantidade = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.tpXml = New System.Windows.Forms.TabPage()
        Me.txtXml = New System.Windows.Forms.TextBox()
        Me.lvItens = New System.Windows.Forms.ListView()
        Me.chCodigo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chDescricao = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chNcm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chOcsosn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chCfop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chUn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chQuant = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chValUnit = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chValTot = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chBasCalcIcms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chValorIcms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chValorIpi = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAliqIcms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chAliqIpi = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtInformacoesComplementares = New System.Windows.Forms.TextBox()
        Me.txtReservadoFisco = New System.Windows.Forms.TextBox()
        Me.bwConsultaNfe = New System.ComponentModel.BackgroundWorker()
        Me.txtInfAdicProd = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.tpDanfe.SuspendLayout()
        Me.tpDestinatario.SuspendLayout()
        Me.tpImposto.SuspendLayout()
        Me.tpTransportador.SuspendLayout()
        Me.tpXml.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelChaveNfe
        '
        Me.LabelChaveNfe.AutoSize = True
        Me.LabelChaveNfe.Location = New System.Drawing.Point(17, 15)
        Me.LabelChaveNfe.Name = "LabelChaveNfe"
        Me.LabelChaveNfe.Size = New System.Drawing.Size(79, 13)
        Me.LabelChaveNfe.TabIndex = 0
        Me.LabelChaveNfe.Text = "Chave da NFe:"
        '
        'txtChavePesquisa
        '
        Me.txtChavePesquisa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChavePesquisa.Location = New System.Drawing.Point(20, 31)
        Me.txtChavePesquisa.MaxLength = 100
        Me.txtChavePesquisa.Name = "txtChavePesquisa"
        Me.txtChavePesquisa.Size = New System.Drawing.Size(668, 20)
        Me.txtChavePesquisa.TabIndex = 0
        '
        'btnPesquisar
        '
        Me.btnPesquisar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPesquisar.Location = New System.Drawing.Point(691, 29)
        Me.btnPesquisar.Name = "btnPesquisar"
        Me.btnPesquisar.Size = New System.Drawing.Size(75, 23)
        Me.btnPesquisar.TabIndex = 1
        Me.btnPesquisar.Text = "Consultar"
        Me.btnPesquisar.UseVisualStyleBackColor = True
        '
        'lblProcesso
        '
        Me.lblProcesso.AutoSize = True
        Me.lblProcesso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesso.Location = New System.Drawing.Point(14, 14)
        Me.lblProcesso.Name = "lblProcesso"
        Me.lblProcesso.Size = New System.Drawing.Size(56, 14)
        Me.lblProcesso.TabIndex = 0
        Me.lblProcesso.Text = "Processo:"
        '
        'txtDanfeProcesso
        '
        Me.txtDanfeProcesso.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeProcesso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeProcesso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeProcesso.Location = New System.Drawing.Point(17, 30)
        Me.txtDanfeProcesso.Name = "txtDanfeProcesso"
        Me.txtDanfeProcesso.ReadOnly = True
        Me.txtDanfeProcesso.Size = New System.Drawing.Size(386, 13)
        Me.txtDanfeProcesso.TabIndex = 0
        '
        'txtDanfeNaturezaOperacao
        '
        Me.txtDanfeNaturezaOperacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeNaturezaOperacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeNaturezaOperacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeNaturezaOperacao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeNaturezaOperacao.Location = New System.Drawing.Point(409, 30)
        Me.txtDanfeNaturezaOperacao.Name = "txtDanfeNaturezaOperacao"
        Me.txtDanfeNaturezaOperacao.ReadOnly = True
        Me.txtDanfeNaturezaOperacao.Size = New System.Drawing.Size(310, 13)
        Me.txtDanfeNaturezaOperacao.TabIndex = 1
        '
        'lblNaturezaOperacao
        '
        Me.lblNaturezaOperacao.AutoSize = True
        Me.lblNaturezaOperacao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNaturezaOperacao.Location = New System.Drawing.Point(406, 14)
        Me.lblNaturezaOperacao.Name = "lblNaturezaOperacao"
        Me.lblNaturezaOperacao.Size = New System.Drawing.Size(118, 14)
        Me.lblNaturezaOperacao.TabIndex = 6
        Me.lblNaturezaOperacao.Text = "Natureza da operação:"
        '
        'lblCnpjCpf
        '
        Me.lblCnpjCpf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCnpjCpf.AutoSize = True
        Me.lblCnpjCpf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCnpjCpf.Location = New System.Drawing.Point(529, 45)
        Me.lblCnpjCpf.Name = "lblCnpjCpf"
        Me.lblCnpjCpf.Size = New System.Drawing.Size(63, 14)
        Me.lblCnpjCpf.TabIndex = 6
        Me.lblCnpjCpf.Text = "CNPJ / CPF:"
        '
        'lblIdentificacaoEmitente
        '
        Me.lblIdentificacaoEmitente.AutoSize = True
        Me.lblIdentificacaoEmitente.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdentificacaoEmitente.Location = New System.Drawing.Point(14, 45)
        Me.lblIdentificacaoEmitente.Name = "lblIdentificacaoEmitente"
        Me.lblIdentificacaoEmitente.Size = New System.Drawing.Size(129, 14)
        Me.lblIdentificacaoEmitente.TabIndex = 0
        Me.lblIdentificacaoEmitente.Text = "Identificação do emitente:"
        '
        'txtDanfeProtocoloAutorizacao
        '
        Me.txtDanfeProtocoloAutorizacao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeProtocoloAutorizacao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeProtocoloAutorizacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeProtocoloAutorizacao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeProtocoloAutorizacao.Location = New System.Drawing.Point(17, 94)
        Me.txtDanfeProtocoloAutorizacao.Name = "txtDanfeProtocoloAutorizacao"
        Me.txtDanfeProtocoloAutorizacao.ReadOnly = True
        Me.txtDanfeProtocoloAutorizacao.Size = New System.Drawing.Size(491, 13)
        Me.txtDanfeProtocoloAutorizacao.TabIndex = 5
        '
        'lblProtocolo
        '
        Me.lblProtocolo.AutoSize = True
        Me.lblProtocolo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtocolo.Location = New System.Drawing.Point(14, 78)
        Me.lblProtocolo.Name = "lblProtocolo"
        Me.lblProtocolo.Size = New System.Drawing.Size(166, 14)
        Me.lblProtocolo.TabIndex = 12
        Me.lblProtocolo.Text = "Protocolo de autorização de uso:"
        '
        'txtDanfeNumero
        '
        Me.txtDanfeNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeNumero.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeNumero.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeNumero.Location = New System.Drawing.Point(514, 94)
        Me.txtDanfeNumero.Name = "txtDanfeNumero"
        Me.txtDanfeNumero.ReadOnly = True
        Me.txtDanfeNumero.Size = New System.Drawing.Size(108, 13)
        Me.txtDanfeNumero.TabIndex = 6
        Me.txtDanfeNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNumero
        '
        Me.lblNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNumero.AutoSize = True
        Me.lblNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.Location = New System.Drawing.Point(511, 78)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(47, 14)
        Me.lblNumero.TabIndex = 14
        Me.lblNumero.Text = "Número:"
        '
        'txtDanfeIdentificacaoEmitente
        '
        Me.txtDanfeIdentificacaoEmitente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeIdentificacaoEmitente.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeIdentificacaoEmitente.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeIdentificacaoEmitente.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeIdentificacaoEmitente.Location = New System.Drawing.Point(17, 62)
        Me.txtDanfeIdentificacaoEmitente.Name = "txtDanfeIdentificacaoEmitente"
        Me.txtDanfeIdentificacaoEmitente.ReadOnly = True
        Me.txtDanfeIdentificacaoEmitente.Size = New System.Drawing.Size(509, 13)
        Me.txtDanfeIdentificacaoEmitente.TabIndex = 2
        '
        'txtDanfeCnpjCpf
        '
        Me.txtDanfeCnpjCpf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeCnpjCpf.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeCnpjCpf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeCnpjCpf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeCnpjCpf.Location = New System.Drawing.Point(532, 62)
        Me.txtDanfeCnpjCpf.Name = "txtDanfeCnpjCpf"
        Me.txtDanfeCnpjCpf.ReadOnly = True
        Me.txtDanfeCnpjCpf.Size = New System.Drawing.Size(108, 13)
        Me.txtDanfeCnpjCpf.TabIndex = 3
        Me.txtDanfeCnpjCpf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDanfeEntradaSaida
        '
        Me.txtDanfeEntradaSaida.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeEntradaSaida.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeEntradaSaida.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeEntradaSaida.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeEntradaSaida.Location = New System.Drawing.Point(646, 62)
        Me.txtDanfeEntradaSaida.Name = "txtDanfeEntradaSaida"
        Me.txtDanfeEntradaSaida.ReadOnly = True
        Me.txtDanfeEntradaSaida.Size = New System.Drawing.Size(73, 13)
        Me.txtDanfeEntradaSaida.TabIndex = 4
        Me.txtDanfeEntradaSaida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDanfeSerie
        '
        Me.txtDanfeSerie.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDanfeSerie.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDanfeSerie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDanfeSerie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDanfeSerie.Location = New System.Drawing.Point(628, 94)
        Me.txtDanfeSerie.Name = "txtDanfeSerie"
        Me.txtDanfeSerie.ReadOnly = True
        Me.txtDanfeSerie.Size = New System.Drawing.Size(91, 13)
        Me.txtDanfeSerie.TabIndex = 7
        Me.txtDanfeSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(625, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Série:"
        '
        'txtDestMunicipio
        '
        Me.txtDestMunicipio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestMunicipio.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestMunicipio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestMunicipio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestMunicipio.Location = New System.Drawing.Point(17, 94)
        Me.txtDestMunicipio.Name = "txtDestMunicipio"
        Me.txtDestMunicipio.ReadOnly = True
        Me.txtDestMunicipio.Size = New System.Drawing.Size(408, 13)
        Me.txtDestMunicipio.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 14)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Município:"
        '
        'txtDestCep
        '
        Me.txtDestCep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestCep.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestCep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestCep.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestCep.Location = New System.Drawing.Point(580, 62)
        Me.txtDestCep.Name = "txtDestCep"
        Me.txtDestCep.ReadOnly = True
        Me.txtDestCep.Size = New System.Drawing.Size(60, 13)
        Me.txtDestCep.TabIndex = 5
        Me.txtDestCep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(577, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "CEP:"
        '
        'txtDestEmissao
        '
        Me.txtDestEmissao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestEmissao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestEmissao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestEmissao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestEmissao.Location = New System.Drawing.Point(646, 30)
        Me.txtDestEmissao.Name = "txtDestEmissao"
        Me.txtDestEmissao.ReadOnly = True
        Me.txtDestEmissao.Size = New System.Drawing.Size(73, 13)
        Me.txtDestEmissao.TabIndex = 2
        Me.txtDestEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDestBairro
        '
        Me.txtDestBairro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestBairro.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestBairro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestBairro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestBairro.Location = New System.Drawing.Point(329, 62)
        Me.txtDestBairro.Name = "txtDestBairro"
        Me.txtDestBairro.ReadOnly = True
        Me.txtDestBairro.Size = New System.Drawing.Size(245, 13)
        Me.txtDestBairro.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(326, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Bairro/distrito:"
        '
        'txtDestEndereco
        '
        Me.txtDestEndereco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestEndereco.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestEndereco.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestEndereco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestEndereco.Location = New System.Drawing.Point(17, 62)
        Me.txtDestEndereco.Name = "txtDestEndereco"
        Me.txtDestEndereco.ReadOnly = True
        Me.txtDestEndereco.Size = New System.Drawing.Size(306, 13)
        Me.txtDestEndereco.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Endereço:"
        '
        'txtDestCnpj
        '
        Me.txtDestCnpj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestCnpj.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestCnpj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestCnpj.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestCnpj.Location = New System.Drawing.Point(532, 30)
        Me.txtDestCnpj.Name = "txtDestCnpj"
        Me.txtDestCnpj.ReadOnly = True
        Me.txtDestCnpj.Size = New System.Drawing.Size(108, 13)
        Me.txtDestCnpj.TabIndex = 1
        Me.txtDestCnpj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(529, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "CNPJ / CPF:"
        '
        'txtDestNome
        '
        Me.txtDestNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestNome.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestNome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestNome.Location = New System.Drawing.Point(17, 30)
        Me.txtDestNome.Name = "txtDestNome"
        Me.txtDestNome.ReadOnly = True
        Me.txtDestNome.Size = New System.Drawing.Size(509, 13)
        Me.txtDestNome.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Nome / Razão social:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(643, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 14)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Emissão:"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(643, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 14)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Data sai/ent:"
        '
        'txtDestDataSai
        '
        Me.txtDestDataSai.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestDataSai.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestDataSai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestDataSai.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestDataSai.Location = New System.Drawing.Point(646, 62)
        Me.txtDestDataSai.Name = "txtDestDataSai"
        Me.txtDestDataSai.ReadOnly = True
        Me.txtDestDataSai.Size = New System.Drawing.Size(73, 13)
        Me.txtDestDataSai.TabIndex = 6
        Me.txtDestDataSai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(643, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 14)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Hora sai/ent:"
        '
        'txtDestHoraSai
        '
        Me.txtDestHoraSai.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestHoraSai.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestHoraSai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestHoraSai.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestHoraSai.Location = New System.Drawing.Point(646, 94)
        Me.txtDestHoraSai.Name = "txtDestHoraSai"
        Me.txtDestHoraSai.ReadOnly = True
        Me.txtDestHoraSai.Size = New System.Drawing.Size(73, 13)
        Me.txtDestHoraSai.TabIndex = 11
        Me.txtDestHoraSai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDestUf
        '
        Me.txtDestUf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestUf.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestUf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestUf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestUf.Location = New System.Drawing.Point(431, 94)
        Me.txtDestUf.Name = "txtDestUf"
        Me.txtDestUf.ReadOnly = True
        Me.txtDestUf.Size = New System.Drawing.Size(21, 13)
        Me.txtDestUf.TabIndex = 8
        Me.txtDestUf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(428, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 14)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "UF:"
        '
        'txtDestFone
        '
        Me.txtDestFone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestFone.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestFone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestFone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestFone.Location = New System.Drawing.Point(458, 94)
        Me.txtDestFone.Name = "txtDestFone"
        Me.txtDestFone.ReadOnly = True
        Me.txtDestFone.Size = New System.Drawing.Size(88, 13)
        Me.txtDestFone.TabIndex = 9
        Me.txtDestFone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(455, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 14)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Fone/fax:"
        '
        'txtDestInscEst
        '
        Me.txtDestInscEst.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDestInscEst.BackColor = System.Drawing.Color.Gainsboro
        Me.txtDestInscEst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDestInscEst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDestInscEst.Location = New System.Drawing.Point(552, 94)
        Me.txtDestInscEst.Name = "txtDestInscEst"
        Me.txtDestInscEst.ReadOnly = True
        Me.txtDestInscEst.Size = New System.Drawing.Size(88, 13)
        Me.txtDestInscEst.TabIndex = 10
        Me.txtDestInscEst.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(549, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 14)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Inscr. estadual:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpDanfe)
        Me.TabControl1.Controls.Add(Me.tpDestinatario)
        Me.TabControl1.Controls.Add(Me.tpImposto)
        Me.TabControl1.Controls.Add(Me.tpTransportador)
        Me.TabControl1.Controls.Add(Me.tpXml)
        Me.TabControl1.Location = New System.Drawing.Point(20, 58)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(746, 158)
        Me.TabControl1.TabIndex = 3
        '
        'tpDanfe
        '
        Me.tpDanfe.Controls.Add(Me.txtDanfeCnpjCpf)
        Me.tpDanfe.Controls.Add(Me.txtDanfeSerie)
        Me.tpDanfe.Controls.Add(Me.txtDanfeNaturezaOperacao)
        Me.tpDanfe.Controls.Add(Me.lblProcesso)
        Me.tpDanfe.Controls.Add(Me.Label1)
        Me.tpDanfe.Controls.Add(Me.lblCnpjCpf)
        Me.tpDanfe.Controls.Add(Me.lblNaturezaOperacao)
        Me.tpDanfe.Controls.Add(Me.lblProtocolo)
        Me.tpDanfe.Controls.Add(Me.txtDanfeEntradaSaida)
        Me.tpDanfe.Controls.Add(Me.txtDanfeIdentificacaoEmitente)
        Me.tpDanfe.Controls.Add(Me.txtDanfeProcesso)
        Me.tpDanfe.Controls.Add(Me.txtDanfeProtocoloAutorizacao)
        Me.tpDanfe.Controls.Add(Me.txtDanfeNumero)
        Me.tpDanfe.Controls.Add(Me.lblIdentificacaoEmitente)
        Me.tpDanfe.Controls.Add(Me.lblNumero)
        Me.tpDanfe.Location = New System.Drawing.Point(4, 22)
        Me.tpDanfe.Name = "tpDanfe"
        Me.tpDanfe.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDanfe.Size = New System.Drawing.Size(738, 132)
        Me.tpDanfe.TabIndex = 0
        Me.tpDanfe.Text = "DANFE"
        Me.tpDanfe.UseVisualStyleBackColor = True
        '
        'tpDestinatario
        '
        Me.tpDestinatario.Controls.Add(Me.txtDestInscEst)
        Me.tpDestinatario.Controls.Add(Me.Label8)
        Me.tpDestinatario.Controls.Add(Me.Label13)
        Me.tpDestinatario.Controls.Add(Me.txtDestNome)
        Me.tpDestinatario.Controls.Add(Me.txtDestFone)
        Me.tpDestinatario.Controls.Add(Me.Label7)
        Me.tpDestinatario.Controls.Add(Me.Label12)
        Me.tpDestinatario.Controls.Add(Me.txtDestCnpj)
        Me.tpDestinatario.Controls.Add(Me.txtDestUf)
        Me.tpDestinatario.Controls.Add(Me.Label6)
        Me.tpDestinatario.Controls.Add(Me.Label11)
        Me.tpDestinatario.Controls.Add(Me.txtDestEndereco)
        Me.tpDestinatario.Controls.Add(Me.Label10)
        Me.tpDestinatario.Controls.Add(Me.Label5)
        Me.tpDestinatario.Controls.Add(Me.txtDestHoraSai)
        Me.tpDestinatario.Controls.Add(Me.txtDestBairro)
        Me.tpDestinatario.Controls.Add(Me.Label9)
        Me.tpDestinatario.Controls.Add(Me.txtDestEmissao)
        Me.tpDestinatario.Controls.Add(Me.txtDestDataSai)
        Me.tpDestinatario.Controls.Add(Me.Label4)
        Me.tpDestinatario.Controls.Add(Me.Label2)
        Me.tpDestinatario.Controls.Add(Me.txtDestCep)
        Me.tpDestinatario.Controls.Add(Me.txtDestMunicipio)
        Me.tpDestinatario.Controls.Add(Me.Label3)
        Me.tpDestinatario.Location = New System.Drawing.Point(4, 22)
        Me.tpDestinatario.Name = "tpDestinatario"
        Me.tpDestinatario.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDestinatario.Size = New System.Drawing.Size(738, 132)
        Me.tpDestinatario.TabIndex = 4
        Me.tpDestinatario.Text = "Destinatário / Remetente"
        Me.tpDestinatario.UseVisualStyleBackColor = True
        '
        'tpImposto
        '
        Me.tpImposto.Controls.Add(Me.txtImpValTotNota)
        Me.tpImposto.Controls.Add(Me.Label26)
        Me.tpImposto.Controls.Add(Me.txtImpValCofins)
        Me.tpImposto.Controls.Add(Me.Label27)
        Me.tpImposto.Controls.Add(Me.txtImpValTotTrib)
        Me.tpImposto.Controls.Add(Me.Label28)
        Me.tpImposto.Controls.Add(Me.txtImpValIcmsUfDest)
        Me.tpImposto.Controls.Add(Me.Label29)
        Me.tpImposto.Controls.Add(Me.txtImpValTotIpi)
        Me.tpImposto.Controls.Add(Me.Label30)
        Me.tpImposto.Controls.Add(Me.txtImpOutras)
        Me.tpImposto.Controls.Add(Me.Label31)
        Me.tpImposto.Controls.Add(Me.txtImpDesconto)
        Me.tpImposto.Controls.Add(Me.Label20)
        Me.tpImposto.Controls.Add(Me.txtImpValSeguro)
        Me.tpImposto.Controls.Add(Me.Label21)
        Me.tpImposto.Controls.Add(Me.txtImpValFrete)
        Me.tpImposto.Controls.Add(Me.Label22)
        Me.tpImposto.Controls.Add(Me.txtImpValTotProd)
        Me.tpImposto.Controls.Add(Me.Label23)
        Me.tpImposto.Controls.Add(Me.txtImpValPis)
        Me.tpImposto.Controls.Add(Me.Label24)
        Me.tpImposto.Controls.Add(Me.txtImpValFcp)
        Me.tpImposto.Controls.Add(Me.Label25)
        Me.tpImposto.Controls.Add(Me.txtImpValIcmsUfRemet)
        Me.tpImposto.Controls.Add(Me.Label19)
        Me.tpImposto.Controls.Add(Me.txtImpValImpImport)
        Me.tpImposto.Controls.Add(Me.Label18)
        Me.tpImposto.Controls.Add(Me.txtImpValIcmsSt)
        Me.tpImposto.Controls.Add(Me.Label17)
        Me.tpImposto.Controls.Add(Me.txtImpBcIcmsSt)
        Me.tpImposto.Controls.Add(Me.Label16)
        Me.tpImposto.Controls.Add(Me.txtImpValorIcms)
        Me.tpImposto.Controls.Add(Me.Label15)
        Me.tpImposto.Controls.Add(Me.txtImpBcIcms)
        Me.tpImposto.Controls.Add(Me.Label14)
        Me.tpImposto.Location = New System.Drawing.Point(4, 22)
        Me.tpImposto.Name = "tpImposto"
        Me.tpImposto.Padding = New System.Windows.Forms.Padding(3)
        Me.tpImposto.Size = New System.Drawing.Size(738, 132)
        Me.tpImposto.TabIndex = 2
        Me.tpImposto.Text = "Cálculo do imposto"
        Me.tpImposto.UseVisualStyleBackColor = True
        '
        'txtImpValTotNota
        '
        Me.txtImpValTotNota.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValTotNota.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValTotNota.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValTotNota.Location = New System.Drawing.Point(621, 94)
        Me.txtImpValTotNota.Name = "txtImpValTotNota"
        Me.txtImpValTotNota.ReadOnly = True
        Me.txtImpValTotNota.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValTotNota.TabIndex = 17
        Me.txtImpValTotNota.Text = "0,00"
        Me.txtImpValTotNota.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(618, 78)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 14)
        Me.Label26.TabIndex = 57
        Me.Label26.Text = "Valor total da nota:"
        '
        'txtImpValCofins
        '
        Me.txtImpValCofins.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValCofins.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValCofins.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValCofins.Location = New System.Drawing.Point(500, 94)
        Me.txtImpValCofins.Name = "txtImpValCofins"
        Me.txtImpValCofins.ReadOnly = True
        Me.txtImpValCofins.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValCofins.TabIndex = 16
        Me.txtImpValCofins.Text = "0,00"
        Me.txtImpValCofins.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(497, 78)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 14)
        Me.Label27.TabIndex = 55
        Me.Label27.Text = "Valor da COFINS:"
        '
        'txtImpValTotTrib
        '
        Me.txtImpValTotTrib.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValTotTrib.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValTotTrib.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValTotTrib.Location = New System.Drawing.Point(379, 94)
        Me.txtImpValTotTrib.Name = "txtImpValTotTrib"
        Me.txtImpValTotTrib.ReadOnly = True
        Me.txtImpValTotTrib.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValTotTrib.TabIndex = 15
        Me.txtImpValTotTrib.Text = "0,00"
        Me.txtImpValTotTrib.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(376, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 14)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Valor total tributos:"
        '
        'txtImpValIcmsUfDest
        '
        Me.txtImpValIcmsUfDest.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValIcmsUfDest.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValIcmsUfDest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValIcmsUfDest.Location = New System.Drawing.Point(258, 94)
        Me.txtImpValIcmsUfDest.Name = "txtImpValIcmsUfDest"
        Me.txtImpValIcmsUfDest.ReadOnly = True
        Me.txtImpValIcmsUfDest.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValIcmsUfDest.TabIndex = 14
        Me.txtImpValIcmsUfDest.Text = "0,00"
        Me.txtImpValIcmsUfDest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(255, 78)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(109, 14)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "Val. ICMS UF destino:"
        '
        'txtImpValTotIpi
        '
        Me.txtImpValTotIpi.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValTotIpi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValTotIpi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValTotIpi.Location = New System.Drawing.Point(137, 94)
        Me.txtImpValTotIpi.Name = "txtImpValTotIpi"
        Me.txtImpValTotIpi.ReadOnly = True
        Me.txtImpValTotIpi.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValTotIpi.TabIndex = 13
        Me.txtImpValTotIpi.Text = "0,00"
        Me.txtImpValTotIpi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(134, 78)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 14)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "Valor total IPI:"
        '
        'txtImpOutras
        '
        Me.txtImpOutras.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpOutras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpOutras.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpOutras.Location = New System.Drawing.Point(16, 94)
        Me.txtImpOutras.Name = "txtImpOutras"
        Me.txtImpOutras.ReadOnly = True
        Me.txtImpOutras.Size = New System.Drawing.Size(100, 13)
        Me.txtImpOutras.TabIndex = 12
        Me.txtImpOutras.Text = "0,00"
        Me.txtImpOutras.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 78)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 14)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "Outras despesas:"
        '
        'txtImpDesconto
        '
        Me.txtImpDesconto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpDesconto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpDesconto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpDesconto.Location = New System.Drawing.Point(621, 62)
        Me.txtImpDesconto.Name = "txtImpDesconto"
        Me.txtImpDesconto.ReadOnly = True
        Me.txtImpDesconto.Size = New System.Drawing.Size(100, 13)
        Me.txtImpDesconto.TabIndex = 11
        Me.txtImpDesconto.Text = "0,00"
        Me.txtImpDesconto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(618, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 14)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Desconto:"
        '
        'txtImpValSeguro
        '
        Me.txtImpValSeguro.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValSeguro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValSeguro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValSeguro.Location = New System.Drawing.Point(500, 62)
        Me.txtImpValSeguro.Name = "txtImpValSeguro"
        Me.txtImpValSeguro.ReadOnly = True
        Me.txtImpValSeguro.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValSeguro.TabIndex = 10
        Me.txtImpValSeguro.Text = "0,00"
        Me.txtImpValSeguro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(497, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(87, 14)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Valor do seguro:"
        '
        'txtImpValFrete
        '
        Me.txtImpValFrete.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValFrete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValFrete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValFrete.Location = New System.Drawing.Point(379, 62)
        Me.txtImpValFrete.Name = "txtImpValFrete"
        Me.txtImpValFrete.ReadOnly = True
        Me.txtImpValFrete.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValFrete.TabIndex = 9
        Me.txtImpValFrete.Text = "0,00"
        Me.txtImpValFrete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(376, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 14)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Valor do frete:"
        '
        'txtImpValTotProd
        '
        Me.txtImpValTotProd.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValTotProd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValTotProd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValTotProd.Location = New System.Drawing.Point(258, 62)
        Me.txtImpValTotProd.Name = "txtImpValTotProd"
        Me.txtImpValTotProd.ReadOnly = True
        Me.txtImpValTotProd.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValTotProd.TabIndex = 8
        Me.txtImpValTotProd.Text = "0,00"
        Me.txtImpValTotProd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(255, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 14)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "Valor total produtos:"
        '
        'txtImpValPis
        '
        Me.txtImpValPis.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValPis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValPis.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValPis.Location = New System.Drawing.Point(137, 62)
        Me.txtImpValPis.Name = "txtImpValPis"
        Me.txtImpValPis.ReadOnly = True
        Me.txtImpValPis.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValPis.TabIndex = 7
        Me.txtImpValPis.Text = "0,00"
        Me.txtImpValPis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(134, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(68, 14)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Valor do PIS:"
        '
        'txtImpValFcp
        '
        Me.txtImpValFcp.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValFcp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValFcp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValFcp.Location = New System.Drawing.Point(16, 62)
        Me.txtImpValFcp.Name = "txtImpValFcp"
        Me.txtImpValFcp.ReadOnly = True
        Me.txtImpValFcp.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValFcp.TabIndex = 6
        Me.txtImpValFcp.Text = "0,00"
        Me.txtImpValFcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(13, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(72, 14)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "Valor do FCP:"
        '
        'txtImpValIcmsUfRemet
        '
        Me.txtImpValIcmsUfRemet.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValIcmsUfRemet.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValIcmsUfRemet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValIcmsUfRemet.Location = New System.Drawing.Point(621, 30)
        Me.txtImpValIcmsUfRemet.Name = "txtImpValIcmsUfRemet"
        Me.txtImpValIcmsUfRemet.ReadOnly = True
        Me.txtImpValIcmsUfRemet.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValIcmsUfRemet.TabIndex = 5
        Me.txtImpValIcmsUfRemet.Text = "0,00"
        Me.txtImpValIcmsUfRemet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(618, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 14)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Val. ICMS UF remet.:"
        '
        'txtImpValImpImport
        '
        Me.txtImpValImpImport.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValImpImport.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValImpImport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValImpImport.Location = New System.Drawing.Point(500, 30)
        Me.txtImpValImpImport.Name = "txtImpValImpImport"
        Me.txtImpValImpImport.ReadOnly = True
        Me.txtImpValImpImport.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValImpImport.TabIndex = 4
        Me.txtImpValImpImport.Text = "0,00"
        Me.txtImpValImpImport.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(497, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 14)
        Me.Label18.TabIndex = 31
        Me.Label18.Text = "Val. imposto import.:"
        '
        'txtImpValIcmsSt
        '
        Me.txtImpValIcmsSt.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValIcmsSt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValIcmsSt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValIcmsSt.Location = New System.Drawing.Point(379, 30)
        Me.txtImpValIcmsSt.Name = "txtImpValIcmsSt"
        Me.txtImpValIcmsSt.ReadOnly = True
        Me.txtImpValIcmsSt.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValIcmsSt.TabIndex = 3
        Me.txtImpValIcmsSt.Text = "0,00"
        Me.txtImpValIcmsSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(376, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 14)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Valor ICMS S.T.:"
        '
        'txtImpBcIcmsSt
        '
        Me.txtImpBcIcmsSt.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpBcIcmsSt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpBcIcmsSt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpBcIcmsSt.Location = New System.Drawing.Point(258, 30)
        Me.txtImpBcIcmsSt.Name = "txtImpBcIcmsSt"
        Me.txtImpBcIcmsSt.ReadOnly = True
        Me.txtImpBcIcmsSt.Size = New System.Drawing.Size(100, 13)
        Me.txtImpBcIcmsSt.TabIndex = 2
        Me.txtImpBcIcmsSt.Text = "0,00"
        Me.txtImpBcIcmsSt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(255, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 14)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Bc. ICMS S.T.:"
        '
        'txtImpValorIcms
        '
        Me.txtImpValorIcms.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpValorIcms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpValorIcms.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpValorIcms.Location = New System.Drawing.Point(137, 30)
        Me.txtImpValorIcms.Name = "txtImpValorIcms"
        Me.txtImpValorIcms.ReadOnly = True
        Me.txtImpValorIcms.Size = New System.Drawing.Size(100, 13)
        Me.txtImpValorIcms.TabIndex = 1
        Me.txtImpValorIcms.Text = "0,00"
        Me.txtImpValorIcms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(134, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 14)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Valor ICMS:"
        '
        'txtImpBcIcms
        '
        Me.txtImpBcIcms.BackColor = System.Drawing.Color.Gainsboro
        Me.txtImpBcIcms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpBcIcms.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpBcIcms.Location = New System.Drawing.Point(16, 30)
        Me.txtImpBcIcms.Name = "txtImpBcIcms"
        Me.txtImpBcIcms.ReadOnly = True
        Me.txtImpBcIcms.Size = New System.Drawing.Size(100, 13)
        Me.txtImpBcIcms.TabIndex = 0
        Me.txtImpBcIcms.Text = "0,00"
        Me.txtImpBcIcms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(13, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 14)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Bc. ICMS:"
        '
        'tpTransportador
        '
        Me.tpTransportador.Controls.Add(Me.Label47)
        Me.tpTransportador.Controls.Add(Me.txtTranspPesoLiquido)
        Me.tpTransportador.Controls.Add(Me.txtTranspCnpj)
        Me.tpTransportador.Controls.Add(Me.Label46)
        Me.tpTransportador.Controls.Add(Me.txtTranspUfPlaca)
        Me.tpTransportador.Controls.Add(Me.Label45)
        Me.tpTransportador.Controls.Add(Me.txtTranspPlaca)
        Me.tpTransportador.Controls.Add(Me.Label44)
        Me.tpTransportador.Controls.Add(Me.txtTranspNumeracao)
        Me.tpTransportador.Controls.Add(Me.Label32)
        Me.tpTransportador.Controls.Add(Me.Label33)
        Me.tpTransportador.Controls.Add(Me.txtTranspNome)
        Me.tpTransportador.Controls.Add(Me.txtTranspMarca)
        Me.tpTransportador.Controls.Add(Me.Label34)
        Me.tpTransportador.Controls.Add(Me.Label35)
        Me.tpTransportador.Controls.Add(Me.txtTranspFrete)
        Me.tpTransportador.Controls.Add(Me.txtTranspUf)
        Me.tpTransportador.Controls.Add(Me.Label36)
        Me.tpTransportador.Controls.Add(Me.Label37)
        Me.tpTransportador.Controls.Add(Me.txtTranspEndereco)
        Me.tpTransportador.Controls.Add(Me.Label38)
        Me.tpTransportador.Controls.Add(Me.Label39)
        Me.tpTransportador.Controls.Add(Me.txtTranspPesoBruto)
        Me.tpTransportador.Controls.Add(Me.txtTranspMunicipio)
        Me.tpTransportador.Controls.Add(Me.Label40)
        Me.tpTransportador.Controls.Add(Me.txtTranspAntt)
        Me.tpTransportador.Controls.Add(Me.txtTranspInscEstad)
        Me.tpTransportador.Controls.Add(Me.Label41)
        Me.tpTransportador.Controls.Add(Me.Label42)
        Me.tpTransportador.Controls.Add(Me.txtTranspEspecie)
        Me.tpTransportador.Controls.Add(Me.txtTranspQuantidade)
        Me.tpTransportador.Controls.Add(Me.Label43)
        Me.tpTransportador.Location = New System.Drawing.Point(4, 22)
        Me.tpTransportador.Name = "tpTransportador"
        Me.tpTransportador.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTransportador.Size = New System.Drawing.Size(738, 132)
        Me.tpTransportador.TabIndex = 3
        Me.tpTransportador.Text = "Transportador / Volumes transportados"
        Me.tpTransportador.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(608, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 14)
        Me.Label47.TabIndex = 63
        Me.Label47.Text = "Peso líquido:"
        '
        'txtTranspPesoLiquido
        '
        Me.txtTranspPesoLiquido.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspPesoLiquido.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspPesoLiquido.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspPesoLiquido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspPesoLiquido.Location = New System.Drawing.Point(611, 94)
        Me.txtTranspPesoLiquido.Name = "txtTranspPesoLiquido"
        Me.txtTranspPesoLiquido.ReadOnly = True
        Me.txtTranspPesoLiquido.Size = New System.Drawing.Size(108, 13)
        Me.txtTranspPesoLiquido.TabIndex = 15
        Me.txtTranspPesoLiquido.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTranspCnpj
        '
        Me.txtTranspCnpj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspCnpj.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspCnpj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspCnpj.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspCnpj.Location = New System.Drawing.Point(611, 30)
        Me.txtTranspCnpj.Name = "txtTranspCnpj"
        Me.txtTranspCnpj.ReadOnly = True
        Me.txtTranspCnpj.Size = New System.Drawing.Size(108, 13)
        Me.txtTranspCnpj.TabIndex = 5
        Me.txtTranspCnpj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(608, 14)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(63, 14)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "CNPJ / CPF:"
        '
        'txtTranspUfPlaca
        '
        Me.txtTranspUfPlaca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspUfPlaca.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspUfPlaca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspUfPlaca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspUfPlaca.Location = New System.Drawing.Point(584, 30)
        Me.txtTranspUfPlaca.Name = "txtTranspUfPlaca"
        Me.txtTranspUfPlaca.ReadOnly = True
        Me.txtTranspUfPlaca.Size = New System.Drawing.Size(21, 13)
        Me.txtTranspUfPlaca.TabIndex = 4
        Me.txtTranspUfPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(581, 14)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(23, 14)
        Me.Label45.TabIndex = 58
        Me.Label45.Text = "UF:"
        '
        'txtTranspPlaca
        '
        Me.txtTranspPlaca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspPlaca.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspPlaca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspPlaca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspPlaca.Location = New System.Drawing.Point(505, 30)
        Me.txtTranspPlaca.Name = "txtTranspPlaca"
        Me.txtTranspPlaca.ReadOnly = True
        Me.txtTranspPlaca.Size = New System.Drawing.Size(73, 13)
        Me.txtTranspPlaca.TabIndex = 3
        Me.txtTranspPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(502, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(73, 14)
        Me.Label44.TabIndex = 57
        Me.Label44.Text = "Placa veículo:"
        '
        'txtTranspNumeracao
        '
        Me.txtTranspNumeracao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspNumeracao.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspNumeracao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspNumeracao.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspNumeracao.Location = New System.Drawing.Point(411, 94)
        Me.txtTranspNumeracao.Name = "txtTranspNumeracao"
        Me.txtTranspNumeracao.ReadOnly = True
        Me.txtTranspNumeracao.Size = New System.Drawing.Size(88, 13)
        Me.txtTranspNumeracao.TabIndex = 13
        Me.txtTranspNumeracao.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(14, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(108, 14)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Nome / Razão social:"
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(408, 78)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 14)
        Me.Label33.TabIndex = 54
        Me.Label33.Text = "Numeração:"
        '
        'txtTranspNome
        '
        Me.txtTranspNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspNome.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspNome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspNome.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspNome.Location = New System.Drawing.Point(17, 30)
        Me.txtTranspNome.Name = "txtTranspNome"
        Me.txtTranspNome.ReadOnly = True
        Me.txtTranspNome.Size = New System.Drawing.Size(176, 13)
        Me.txtTranspNome.TabIndex = 0
        '
        'txtTranspMarca
        '
        Me.txtTranspMarca.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspMarca.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspMarca.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspMarca.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspMarca.Location = New System.Drawing.Point(190, 94)
        Me.txtTranspMarca.Name = "txtTranspMarca"
        Me.txtTranspMarca.ReadOnly = True
        Me.txtTranspMarca.Size = New System.Drawing.Size(215, 13)
        Me.txtTranspMarca.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(196, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 14)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "Frete:"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(187, 78)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 14)
        Me.Label35.TabIndex = 52
        Me.Label35.Text = "Marca:"
        '
        'txtTranspFrete
        '
        Me.txtTranspFrete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspFrete.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspFrete.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspFrete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspFrete.Location = New System.Drawing.Point(199, 30)
        Me.txtTranspFrete.Name = "txtTranspFrete"
        Me.txtTranspFrete.ReadOnly = True
        Me.txtTranspFrete.Size = New System.Drawing.Size(221, 13)
        Me.txtTranspFrete.TabIndex = 1
        '
        'txtTranspUf
        '
        Me.txtTranspUf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspUf.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspUf.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspUf.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspUf.Location = New System.Drawing.Point(584, 62)
        Me.txtTranspUf.Name = "txtTranspUf"
        Me.txtTranspUf.ReadOnly = True
        Me.txtTranspUf.Size = New System.Drawing.Size(21, 13)
        Me.txtTranspUf.TabIndex = 8
        Me.txtTranspUf.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(14, 45)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 14)
        Me.Label36.TabIndex = 36
        Me.Label36.Text = "Endereço:"
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(581, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(23, 14)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = "UF:"
        '
        'txtTranspEndereco
        '
        Me.txtTranspEndereco.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspEndereco.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspEndereco.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspEndereco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspEndereco.Location = New System.Drawing.Point(17, 62)
        Me.txtTranspEndereco.Name = "txtTranspEndereco"
        Me.txtTranspEndereco.ReadOnly = True
        Me.txtTranspEndereco.Size = New System.Drawing.Size(369, 13)
        Me.txtTranspEndereco.TabIndex = 6
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(502, 78)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 14)
        Me.Label38.TabIndex = 49
        Me.Label38.Text = "Peso bruto:"
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(389, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(54, 14)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Município:"
        '
        'txtTranspPesoBruto
        '
        Me.txtTranspPesoBruto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspPesoBruto.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspPesoBruto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspPesoBruto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspPesoBruto.Location = New System.Drawing.Point(505, 94)
        Me.txtTranspPesoBruto.Name = "txtTranspPesoBruto"
        Me.txtTranspPesoBruto.ReadOnly = True
        Me.txtTranspPesoBruto.Size = New System.Drawing.Size(100, 13)
        Me.txtTranspPesoBruto.TabIndex = 14
        Me.txtTranspPesoBruto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTranspMunicipio
        '
        Me.txtTranspMunicipio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspMunicipio.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspMunicipio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspMunicipio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspMunicipio.Location = New System.Drawing.Point(392, 62)
        Me.txtTranspMunicipio.Name = "txtTranspMunicipio"
        Me.txtTranspMunicipio.ReadOnly = True
        Me.txtTranspMunicipio.Size = New System.Drawing.Size(186, 13)
        Me.txtTranspMunicipio.TabIndex = 7
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(608, 45)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(98, 14)
        Me.Label40.TabIndex = 47
        Me.Label40.Text = "Inscrição estadual:"
        '
        'txtTranspAntt
        '
        Me.txtTranspAntt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspAntt.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspAntt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspAntt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspAntt.Location = New System.Drawing.Point(426, 30)
        Me.txtTranspAntt.Name = "txtTranspAntt"
        Me.txtTranspAntt.ReadOnly = True
        Me.txtTranspAntt.Size = New System.Drawing.Size(73, 13)
        Me.txtTranspAntt.TabIndex = 2
        Me.txtTranspAntt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTranspInscEstad
        '
        Me.txtTranspInscEstad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspInscEstad.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspInscEstad.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspInscEstad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspInscEstad.Location = New System.Drawing.Point(611, 62)
        Me.txtTranspInscEstad.Name = "txtTranspInscEstad"
        Me.txtTranspInscEstad.ReadOnly = True
        Me.txtTranspInscEstad.Size = New System.Drawing.Size(108, 13)
        Me.txtTranspInscEstad.TabIndex = 9
        Me.txtTranspInscEstad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(82, 78)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 14)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "Espécie:"
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(423, 14)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 14)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "Código ANTT:"
        '
        'txtTranspEspecie
        '
        Me.txtTranspEspecie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTranspEspecie.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspEspecie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspEspecie.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspEspecie.Location = New System.Drawing.Point(85, 94)
        Me.txtTranspEspecie.Name = "txtTranspEspecie"
        Me.txtTranspEspecie.ReadOnly = True
        Me.txtTranspEspecie.Size = New System.Drawing.Size(99, 13)
        Me.txtTranspEspecie.TabIndex = 11
        '
        'txtTranspQuantidade
        '
        Me.txtTranspQuantidade.BackColor = System.Drawing.Color.Gainsboro
        Me.txtTranspQuantidade.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTranspQuantidade.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTranspQuantidade.Location = New System.Drawing.Point(17, 94)
        Me.txtTranspQuantidade.Name = "txtTranspQuantidade"
        Me.txtTranspQuantidade.ReadOnly = True
        Me.txtTranspQuantidade.Size = New System.Drawing.Size(62, 13)
        Me.txtTranspQuantidade.TabIndex = 10
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(14, 78)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 14)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "Quantidade:"
        '
        'tpXml
        '
        Me.tpXml.Controls.Add(Me.txtXml)
        Me.tpXml.Location = New System.Drawing.Point(4, 22)
        Me.tpXml.Name = "tpXml"
        Me.tpXml.Padding = New System.Windows.Forms.Padding(3)
        Me.tpXml.Size = New System.Drawing.Size(738, 132)
        Me.tpXml.TabIndex = 5
        Me.tpXml.Text = "Xml"
        Me.tpXml.UseVisualStyleBackColor = True
        '
        'txtXml
        '
        Me.txtXml.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtXml.BackColor = System.Drawing.Color.White
        Me.txtXml.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtXml.Location = New System.Drawing.Point(6, 6)
        Me.txtXml.Multiline = True
        Me.txtXml.Name = "txtXml"
        Me.txtXml.ReadOnly = True
        Me.txtXml.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtXml.Size = New System.Drawing.Size(726, 120)
        Me.txtXml.TabIndex = 7
        '
        'lvItens
        '
        Me.lvItens.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvItens.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chCodigo, Me.chDescricao, Me.chNcm, Me.chOcsosn, Me.chCfop, Me.chUn, Me.chQuant, Me.chValUnit, Me.chValTot, Me.chBasCalcIcms, Me.chValorIcms, Me.chValorIpi, Me.chAliqIcms, Me.chAliqIpi})
        Me.lvItens.FullRowSelect = True
        Me.lvItens.GridLines = True
        Me.lvItens.HideSelection = False
        Me.lvItens.Location = New System.Drawing.Point(20, 239)
        Me.lvItens.Name = "lvItens"
        Me.lvItens.Size = New System.Drawing.Size(746, 217)
        Me.lvItens.TabIndex = 4
        Me.lvItens.UseCompatibleStateImageBehavior = False
        Me.lvItens.View = System.Windows.Forms.View.Details
        '
        'chCodigo
        '
        Me.chCodigo.Text = "Cód. produto"
        Me.chCodigo.Width = 80
        '
        'chDescricao
        '
        Me.chDescricao.Text = "Descrição do produto/serviço"
        Me.chDescricao.Width = 160
        '
        'chNcm
        '
        Me.chNcm.Text = "NCM/SH"
        Me.chNcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chOcsosn
        '
        Me.chOcsosn.Text = "O/CSOSN"
        Me.chOcsosn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chCfop
        '
        Me.chCfop.Text = "CFOP"
        Me.chCfop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chUn
        '
        Me.chUn.Text = "UN"
        Me.chUn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chUn.Width = 40
        '
        'chQuant
        '
        Me.chQuant.Text = "Quant."
        Me.chQuant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.chQuant.Width = 50
        '
        'chValUnit
        '
        Me.chValUnit.Text = "Valor unit."
        Me.chValUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chValTot
        '
        Me.chValTot.Text = "Valor total"
        Me.chValTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chBasCalcIcms
        '
        Me.chBasCalcIcms.Text = "B. calc. ICMS"
        Me.chBasCalcIcms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chValorIcms
        '
        Me.chValorIcms.Text = "Valor ICMS"
        Me.chValorIcms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chValorIpi
        '
        Me.chValorIpi.Text = "Valor IPI"
        Me.chValorIpi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAliqIcms
        '
        Me.chAliqIcms.Text = "Alíq. ICMS"
        Me.chAliqIcms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chAliqIpi
        '
        Me.chAliqIpi.Text = "Alíq. IPI"
        Me.chAliqIpi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(21, 223)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(149, 13)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "Dados dos produtos/serviços:"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(17, 464)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(148, 13)
        Me.Label49.TabIndex = 10
        Me.Label49.Text = "Informações complementares:"
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(553, 464)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(102, 13)
        Me.Label50.TabIndex = 11
        Me.Label50.Text = "Reservado ao fisco:"
        '
        'txtInformacoesComplementares
        '
        Me.txtInformacoesComplementares.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInformacoesComplementares.BackColor = System.Drawing.Color.White
        Me.txtInformacoesComplementares.Location = New System.Drawing.Point(20, 480)
        Me.txtInformacoesComplementares.Multiline = True
        Me.txtInformacoesComplementares.Name = "txtInformacoesComplementares"
        Me.txtInformacoesComplementares.ReadOnly = True
        Me.txtInformacoesComplementares.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInformacoesComplementares.Size = New System.Drawing.Size(260, 69)
        Me.txtInformacoesComplementares.TabIndex = 5
        '
        'txtReservadoFisco
        '
        Me.txtReservadoFisco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReservadoFisco.BackColor = System.Drawing.Color.White
        Me.txtReservadoFisco.Location = New System.Drawing.Point(556, 480)
        Me.txtReservadoFisco.Multiline = True
        Me.txtReservadoFisco.Name = "txtReservadoFisco"
        Me.txtReservadoFisco.ReadOnly = True
        Me.txtReservadoFisco.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtReservadoFisco.Size = New System.Drawing.Size(210, 69)
        Me.txtReservadoFisco.TabIndex = 7
        '
        'bwConsultaNfe
        '
        '
        'txtInfAdicProd
        '
        Me.txtInfAdicProd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInfAdicProd.BackColor = System.Drawing.Color.White
        Me.txtInfAdicProd.Location = New System.Drawing.Point(288, 480)
        Me.txtInfAdicProd.Multiline = True
        Me.txtInfAdicProd.Name = "txtInfAdicProd"
        Me.txtInfAdicProd.ReadOnly = True
        Me.txtInfAdicProd.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInfAdicProd.Size = New System.Drawing.Size(260, 69)
        Me.txtInfAdicProd.TabIndex = 6
        '
        'Label51
        '
        Me.Label51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(285, 464)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(172, 13)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "Informações adicionais do produto:"
        '
        'FrmNotaFiscalConsulta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.txtInfAdicProd)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.txtReservadoFisco)
        Me.Controls.Add(Me.txtInformacoesComplementares)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.lvItens)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnPesquisar)
        Me.Controls.Add(Me.txtChavePesquisa)
        Me.Controls.Add(Me.LabelChaveNfe)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "FrmNotaFiscalConsulta"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Consulta Nota fiscal"
        Me.TabControl1.ResumeLayout(False)
        Me.tpDanfe.ResumeLayout(False)
        Me.tpDanfe.PerformLayout()
        Me.tpDestinatario.ResumeLayout(False)
        Me.tpDestinatario.PerformLayout()
        Me.tpImposto.ResumeLayout(False)
        Me.tpImposto.PerformLayout()
        Me.tpTransportador.ResumeLayout(False)
        Me.tpTransportador.PerformLayout()
        Me.tpXml.ResumeLayout(False)
        Me.tpXml.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
