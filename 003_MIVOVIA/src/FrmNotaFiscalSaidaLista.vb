' Lists outgoing invoices fetched from a SOAP service, filtered by a criteria panel and loaded
' into the grid 50 at a time. The constructor loads the invoice-value permission and then builds
' the screen through MontaTela, which calls verificaLogado before DimensionarPaineis. The search
' button validates the credentialed field and calls Localizar, which builds an invoice filter and
' a stock filter, calls pesquisaNotaFiscal and appends the results; the "more" button calls
' Localizar again to fetch the next page. Menu items open FrmNotaFiscalSaida or delete through the
' service, and that form's update event re-runs the search. The second constructor reuses the
' screen as a selection dialog and hands the chosen invoice back through its ByRef argument.
Imports System.Text
Imports NorteNix.Util
Imports SELTETOR.CdvNotaFiscalSoapWS

Public Class FrmNotaFiscalSaidaLista

    ''' <summary>
    ''' One service client per form, shared by Localizar (search) and Excluir (delete).
    ''' </summary>
    Dim mNotaFiscalRN As NotaFiscalSoapClient = CType(SELTETOR.CCdvGen.CreateWS(GetType(NotaFiscalSoapClient)), NotaFiscalSoapClient)
    ''' <summary>
    ''' Paging state kept between Localizar calls: inicio is reset to 0 on a new search and advanced
    ''' by tamanho after each non-empty page, so "more" continues where the last call stopped.
    ''' </summary>
    Dim mPropLista As propLista = New propLista
    ''' <summary>
    ''' In dialog mode this holds the selection: BotaoOkClick overwrites it and the dialog
    ''' constructor copies it back to the caller.
    ''' </summary>
    Dim m_NFSelecionada As notaFiscalED = New notaFiscalED
    ''' <summary>
    ''' Declared WithEvents so the opened form's notaFiscalSaidaAtualizado event refreshes this
    ''' list; Novo, Detalhes and Editar replace it, so only the most recently opened form is
    ''' listened to.
    ''' </summary>
    WithEvents mFrmNotaFiscalSaida As FrmNotaFiscalSaida
    ''' <summary>
    ''' Read by verificaLogado to hide the value column when the user may not consult invoice
    ''' values.
    ''' </summary>
    Dim mPermValorNota As NorteNix.Servidor.Permissoes.Permissao
    Public Event notaFiscalSaidaAtualizado()
#Region "Construtores"

    Public Sub New()

        InitializeComponent()

        Try
            ' Must be loaded before MontaTela, because verificaLogado reads
            ' mPermValorNota.Autorizado; if this call throws, MontaTela is skipped and the error
            ' goes to TrataErro.
            mPermValorNota = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDAVALOR", "CONSULTAR")
            MontaTela()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Selection-dialog constructor: runs the normal setup, hides every CRUD menu item and shows
    ''' the form, then writes m_NFSelecionada back into the caller's variable through ByRef.
    ''' </summary>
    Public Sub New(ByRef notaFiscalED As notaFiscalED, ByVal tpSituacao As SELTETOR.tpSituacao)

        ' Runs the full setup first, so the Visible = False lines below override whatever
        ' MontaTela set for these menu items.
        Me.New()
        Try
            dtgNotaFiscal.Dialogo = True

            Me.Text = "Selecionar Nota Fiscal de Saída"
            ' Seeded with the caller's value, so the caller gets its own invoice back unless
            ' BotaoOkClick replaces it (with Nothing when the OK click has no single selection).
            m_NFSelecionada = notaFiscalED
            dtgNotaFiscal.getItemMenu("mnuPRLObjNovo").Visible = False
            dtgNotaFiscal.getItemMenu("mnuPRLObjEditar").Visible = False
            dtgNotaFiscal.getItemMenu("mnuPRLObjDetalhes").Visible = False
            dtgNotaFiscal.getItemMenu("mnuPRLObjExcluir").Visible = False

            FunGen.ShowForm(Me, True)

            ' ByRef write-back: whatever m_NFSelecionada holds once ShowForm returns becomes the
            ' caller's value.
            notaFiscalED = m_NFSelecionada

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Metodos"

    ''' <summary>
    ''' Gives the four filter groups a common width (the widest one minus 2), stacks them vertically
    ''' and sizes pnFiltros and the grid's criteria bar to fit. Example: widths 300, 320, 280 and
    ''' 310 give largura 320, so the groups get 318 and pnFiltros gets 322.
    ''' </summary>
    Private Sub DimensionarPaineis()

        Dim larguras(3) As Integer
        larguras(0) = Me.CdvNotaFiscalVenda.Width
        larguras(1) = CdvVeiculo.Width
        larguras(2) = Me.gpbEstoque.Width
        larguras(3) = gpbCliente.Width

        Dim largura As Integer = 0
        For x As Integer = 0 To larguras.Length - 1
            If larguras(x) > largura Then
                largura = larguras(x)
            End If
        Next

        Me.CdvNotaFiscalVenda.MinLarguraGB = largura - 2
        Me.CdvVeiculo.MinLarguraGB = largura - 2
        Me.gpbEstoque.Width = largura - 2
        gpbCliente.Width = largura - 2
        Me.pnFiltros.Width = largura + 2

        Me.CdvNotaFiscalVenda.MinAlturaGB = 70
        Me.CdvNotaFiscalVenda.MinimumSize = New Size(largura + 5, 72)

        ' Order matters: each group is placed below the previous one using that group's already
        ' updated location and height, so these three lines cannot be reordered.
        Me.gpbCliente.Location = New Point(Me.CdvVeiculo.Location.X, Me.CdvNotaFiscalVenda.Location.Y + Me.CdvNotaFiscalVenda.Height + 5)
        Me.CdvVeiculo.Location = New Point(Me.CdvVeiculo.Location.X, Me.gpbCliente.Location.Y + Me.gpbCliente.Height + 3)
        Me.gpbEstoque.Location = New Point(Me.gpbEstoque.Location.X, Me.CdvVeiculo.Location.Y + Me.CdvVeiculo.Height + 5)

        ' The panel reaches 3 pixels past the bottom of gpbEstoque plus a 20-pixel margin; e.g.
        ' pnFiltros at Y=10 and gpbEstoque at Y=200 with height 60 give 263 − 10 + 20 = 273.
        Me.pnFiltros.Height = (Me.gpbEstoque.Location.Y + gpbEstoque.Height + 3) - pnFiltros.Location.Y + 20


        Dim alturaBarra As Integer = 0


        ' Without a logged-in CDV the credentialed panel stays visible above the filters, so its
        ' height plus 10 is added to the bar.
        If Not SELTETOR.CCdvGen.CDVLogado Then
            alturaBarra += Me.pnCredenciado.Height + 10
            pnFiltros.Height += 30 ' Altura de um ComboBox do cliente
        End If
        ' This assignment comes after the one verificaLogado makes for a logged-in CDV, so this
        ' value is the final bar height.
        alturaBarra += pnFiltros.Height + 30
        dtgNotaFiscal.BarraCriteriosAltura = alturaBarra
    End Sub

    ''' <summary>
    ''' verificaLogado runs before DimensionarPaineis because it moves pnFiltros up when a CDV is
    ''' logged in, and the sizing uses pnFiltros.Location.Y.
    ''' </summary>
    Private Sub MontaTela()

        Try
            Me.CdvVeiculo.Inicializar()
            Me.CdvVeiculo.Modelo_TextoLivre = True
            ' The component combo stays locked until a vehicle type is chosen;
            ' CdvVeiculo_TrocaTipoVeiculo unlocks it.
            cbComponente.ReadOnly = True

            Me.CdvNotaFiscalVenda.ExibeCFOP = False
            Me.CdvNotaFiscalVenda.ExibeDataEmissao = True
            Me.CdvNotaFiscalVenda.AlinharDataEmissao = False

            Me.verificaLogado()

            Me.DimensionarPaineis()

            ' New, Edit and Delete get permissions only when outgoing integration is off or the
            ' screen is forced; otherwise HabilitarItensMenu keeps them disabled anyway. Details
            ' always gets the consult permission.
            If SELTETOR.CdvPropriedades.CdvIntegrado_Saida = False Or SELTETOR.CdvPropriedades.ForcaTelaNfSaida = True Then
                Me.dtgNotaFiscal.getItemMenu("mnuPRLObjNovo").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDA", "INCLUIR"))
                Me.dtgNotaFiscal.getItemMenu("mnuPRLObjEditar").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDA", "ALTERAR"))
                Me.dtgNotaFiscal.getItemMenu("mnuPRLObjExcluir").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDA", "EXCLUIR"))
            End If
            dtgNotaFiscal.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDA", "CONSULTAR"))

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' When a CDV is logged in, the credentialed value comes from the session client (see
    ''' Localizar), so the combo, its panel and the grid column are hidden and the filters move up
    ''' into the freed space. Otherwise the combo is filled with active credentialed entries and
    ''' grid checkboxes are turned off.
    ''' </summary>
    Private Sub verificaLogado()
        Try
            If SELTETOR.CCdvGen.CDVLogado Then
                Me.pnFiltros.Top = Me.pnCredenciado.Top
                Me.dtgNotaFiscal.BarraCriteriosAltura = Me.pnFiltros.Height + Me.pnFiltros.Top
                Me.pnCredenciado.Visible = False
                Me.cbCredenciado.Enabled = False
                Me.cbCredenciado.Visible = False
                Me.dtgNotaFiscal.Colunas("Credenciado").Visible = False
            Else
                SELTETOR.CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
                Me.dtgNotaFiscal.CheckBoxes = False
            End If

            ' Hides the value column for users without the value-consult permission loaded in the
            ' constructor.
            If Not mPermValorNota.Autorizado Then
                Me.dtgNotaFiscal.Colunas("colValorNF").Visible = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' True only when the emission-period check adds no errors to prValidacao; any exception is
    ''' swallowed and reported as False.
    ''' </summary>
    Public Function ValidarCampos() As Boolean

        Try
            prValidacao.Clear()
            Me.CdvNotaFiscalVenda.ValidarPeriodo_Emissao(prValidacao)

            Return Me.prValidacao.Count = 0
        Catch
            Return False
        End Try

    End Function

    ''' <summary>
    ''' bMais = False starts a new search: it clears the grid and goes back to offset 0. True
    ''' fetches the next page from the current mPropLista.inicio. Either way the criteria are
    ''' rebuilt from the current screen values, so fields edited between pages also change the later
    ''' pages.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)

        Try
            If ValidarCampos() Then
                ' The search is abandoned when revisaValidacaoForm returns False.
                If Not SELTETOR.CCdvGen.revisaValidacaoForm(Me, prValidacao, True) Then
                    Return
                End If

                Dim notaFiscalEDPesq As notaFiscalPesqED = New notaFiscalPesqED
                Dim estoqueED As estoqueED = New estoqueED

                ' The nested filter objects are created up front so the criteria below can assign
                ' into them without null checks.
                estoqueED.modeloED = New modeloED
                estoqueED.modeloED.marcaED = New marcaED
                estoqueED.modeloAno = New modeloAnoED()
                estoqueED.componenteED = New componenteED()
                estoqueED.componenteED.tipoVeiculoED = New tipoVeiculoED()
                estoqueED.veiculoED = New veiculoED()

                ' Page size 50 also decides below whether the "more" button stays enabled.
                mPropLista.tamanho = 50

                Dim ordem As New ordem
                ordem.propriedade = "nroIntNotaFiscal"
                ordem.asc = True
                mPropLista.ordem = New ordem() {ordem}

                If bMais = False Then
                    If dtgNotaFiscal.ContaItens > 0 Then
                        dtgNotaFiscal.ListClear()
                    End If
                    mPropLista.inicio = 0
                End If

                'Monta Barra de Informação
                Dim infoBarra As New StringBuilder

                ' Credentialed resolution: if not logged in and the combo has text, that text is
                ' used and stored as CdvSelecionado; if logged in, the session client is used. If
                ' not logged in with an empty combo, no credentialed filter is sent;
                ' BotaoLocalizarEnvia blocks this case only for the search button, not for "more"
                ' or the refresh event.
                If cbCredenciado.Enabled Then
                    If Not SELTETOR.CCdvGen.CDVLogado And cbCredenciado.Text <> "" Then
                        SELTETOR.CdvPropriedades.CdvSelecionado = cbCredenciado.Text
                        notaFiscalEDPesq.codCredenciado = cbCredenciado.Text
                        estoqueED.codCredenciado = cbCredenciado.Text
                        infoBarra.Append("Credenciado: ")
                        infoBarra.Append(cbCredenciado.Text.Trim)
                        infoBarra.AppendLine()
                    ElseIf SELTETOR.CCdvGen.CDVLogado Then
                        notaFiscalEDPesq.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                        estoqueED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                    End If
                Else
                    If SELTETOR.CCdvGen.CDVLogado Then
                        notaFiscalEDPesq.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                        estoqueED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                    End If
                End If

                If Not String.IsNullOrEmpty(Me.CdvNotaFiscalVenda.Numero) Then
                    ' CLng throws on non-numeric text; the exception reaches the outer Catch and
                    ' no search is made.
                    notaFiscalEDPesq.nroNumero = CLng(Me.CdvNotaFiscalVenda.Numero.Trim)
                    notaFiscalEDPesq.nroNumeroSpecified = True
                    infoBarra.Append("N° Nota Fiscal: ")
                    infoBarra.Append(CdvNotaFiscalVenda.Numero.Trim)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(Me.CdvNotaFiscalVenda.Serie) Then
                    notaFiscalEDPesq.nroSerie = CdvNotaFiscalVenda.Serie.Trim
                    infoBarra.Append("N° Série: ")
                    infoBarra.Append(CdvNotaFiscalVenda.Serie.Trim)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(Me.CdvNotaFiscalVenda.TipoOperacaoSaida_text) Then
                    notaFiscalEDPesq.tpOperacao = CdvNotaFiscalVenda.TipoOperacaoSaida_value.Trim
                    infoBarra.Append("Tipo Operação: ")
                    infoBarra.Append(CdvNotaFiscalVenda.TipoOperacaoSaida_text.Trim())
                    infoBarra.AppendLine()
                End If

                ' IsDate guards the conversion, so an invalid date is left out of the filter
                ' without any message.
                If IsDate(Me.CdvNotaFiscalVenda.DataEmissao) Then
                    notaFiscalEDPesq.dtEmissaoIni = CDate(CdvNotaFiscalVenda.DataEmissao.Trim)
                    notaFiscalEDPesq.dtEmissaoIniSpecified = True
                    infoBarra.Append("Data emissão: ")
                    infoBarra.Append(CdvNotaFiscalVenda.DataEmissao.Trim())
                    infoBarra.AppendLine()
                End If

                If IsDate(Me.CdvNotaFiscalVenda.DataEmissaoAte) Then
                    notaFiscalEDPesq.dtEmissaoFim = CDate(CdvNotaFiscalVenda.DataEmissaoAte.Trim)
                    notaFiscalEDPesq.dtEmissaoFimSpecified = True
                    infoBarra.Append("Data emissão até: ")
                    infoBarra.Append(CdvNotaFiscalVenda.DataEmissaoAte.Trim())
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(cbCodigo.Text) Then
                    estoqueED.nroSequencialCdv = CLng(cbCodigo.Text.Trim)
                    estoqueED.nroSequencialCdvSpecified = True
                    infoBarra.Append("Código Estoque: ")
                    infoBarra.Append(cbCodigo.Text.Trim())
                    infoBarra.AppendLine()
                End If

                ' Index 0 is excluded, so the first combo entry never adds a component filter.
                If Me.cbComponente.SelectedIndex > 0 AndAlso Me.cbComponente.SelectedItem IsNot Nothing Then
                    estoqueED.componenteED.nroIntComponente = (TryCast(cbComponente.SelectedItem, SELTETOR.CdvComponenteSoapWS.componenteVO)).nroIntComponente
                    estoqueED.componenteED.nroIntComponenteSpecified = True
                    infoBarra.Append("Componente: ")
                    infoBarra.Append(cbComponente.Text.Trim())
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Placa) Then
                    estoqueED.veiculoED.txtPlaca = CdvVeiculo.Txt_Placa
                    infoBarra.Append("Placa: ")
                    infoBarra.Append(CdvVeiculo.Txt_Placa)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Chassi) Then
                    estoqueED.veiculoED.txtChassi = CdvVeiculo.Txt_Chassi
                    infoBarra.Append("Chassi: ")
                    infoBarra.Append(CdvVeiculo.Txt_Chassi)
                    infoBarra.AppendLine()
                End If

                ' The test uses the type name, but the code Cod_TipoVeiculo is what goes into the
                ' filter.
                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_TipoVeiculo) Then
                    estoqueED.componenteED.tipoVeiculoED.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
                    estoqueED.componenteED.tipoVeiculoED.codTipoVeiculoSpecified = True
                    infoBarra.Append("Tipo Veículo: ")
                    infoBarra.Append(CdvVeiculo.Nome_TipoVeiculo)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Marca) Then
                    estoqueED.modeloED.marcaED.nroIntMarca = CdvVeiculo.Cod_Marca
                    estoqueED.modeloED.marcaED.nroIntMarcaSpecified = True
                    infoBarra.Append("Marca: ")
                    infoBarra.Append(CdvVeiculo.Nome_Marca)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Modelo) Then
                    estoqueED.modeloED.nroIntModelo = CdvVeiculo.Nro_Int_Modelo
                    estoqueED.modeloED.nroIntModeloSpecified = True
                    infoBarra.Append("Modelo: ")
                    infoBarra.Append(CdvVeiculo.Nome_Modelo)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvVeiculo.Ano_Modelo) Then
                    ' Unlike the other numeric filters, no Specified flag is set for the year.
                    estoqueED.modeloAno.ano = CLng(CdvVeiculo.Ano_Modelo)
                    infoBarra.Append("Ano: ")
                    infoBarra.Append(CdvVeiculo.Ano_Modelo)
                    infoBarra.AppendLine()
                End If

                If Not String.IsNullOrEmpty(txtCPFCNPJ.Text.Trim) Then
                    notaFiscalEDPesq.nroCnpjcpf = txtCPFCNPJ.Text.Trim
                    infoBarra.Append("CNPJ/CPF: ")
                    infoBarra.Append(txtCPFCNPJ.Text.Trim)
                    infoBarra.AppendLine()
                End If
                If Not String.IsNullOrEmpty(txtNomeCliente.Text.Trim) Then
                    notaFiscalEDPesq.nomePessoa = txtNomeCliente.Text.Trim
                    infoBarra.Append("Cliente: ")
                    infoBarra.Append(txtNomeCliente.Text.Trim)
                    infoBarra.AppendLine()
                End If

                ' Como esta tela é da NF de Saída, a situação que será enviada é sempre 'Todas'
                notaFiscalEDPesq.tpSituacao = "T"

                ' Identificação do Tipo de NF(Entrada ou Saida)
                notaFiscalEDPesq.tpNotaFiscal = "S"

                ' The info text ends with a blank line after the last criterion.
                infoBarra.AppendLine()
                dtgNotaFiscal.BarraCriteriosInfoMsg = infoBarra.ToString

                notaFiscalEDPesq.propLista = mPropLista
                ' The same mPropLista instance carries offset, size and sort order
                ' (nroIntNotaFiscal ascending) to the service.
                Dim ret As pesquisaNotaFiscalVO = mNotaFiscalRN.pesquisaNotaFiscal(estoqueED, notaFiscalEDPesq)
                Dim lista As notaFiscalED() = ret.notasFiscais

                If Not lista Is Nothing Then
                    If lista.Length > 0 Then
                        dtgNotaFiscal.AddElemento(lista)
                        dtgNotaFiscal.AjustaTamanhoColunas()
                        ' Example: a new search returns 50 items, so inicio becomes 50 and "more"
                        ' stays enabled; the next call returns 20, so inicio becomes 100 and the
                        ' button is disabled because 20 ≠ 50. An exactly full last page leaves the
                        ' button on, and the following empty page disables it without a message.
                        mPropLista.inicio += mPropLista.tamanho
                        dtgNotaFiscal.BotaoRodapeEnabled = (mPropLista.tamanho = lista.Length)
                    Else
                        ' The "none found" warning appears only on a new search, not when paging
                        ' runs out.
                        If bMais = False Then
                            SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de saída encontrada.", "Pesquisar Nota de Saída", MsgBoxStyle.OkOnly)
                        End If
                        dtgNotaFiscal.BotaoRodapeEnabled = False
                    End If
                Else
                    If bMais = False Then
                        SELTETOR.CCdvGen.Aviso("Nenhuma nota fiscal de saída encontrada.", "Pesquisar Nota de Saída", MsgBoxStyle.OkOnly)
                    End If
                    dtgNotaFiscal.BotaoRodapeEnabled = False
                End If

            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' A row counts as selected only when exactly one item is selected. Edit and Delete also
    ''' require a logged-in CDV, integration off or forced, and no NFe access key; only a Nothing
    ''' key counts as absent, so an empty string blocks them too. Details needs only the selection.
    ''' </summary>
    Private Sub HabilitarItensMenu()

        Try
            Dim itemSelecionado As Boolean = (dtgNotaFiscal.ContaItensSelecionados = 1 AndAlso dtgNotaFiscal.ItemEDSelecionado IsNot Nothing)
            Dim cdvLogado As Boolean = SELTETOR.CCdvGen.CDVLogado
            Dim temChaveNFe As Boolean

            If itemSelecionado Then
                Dim notaFiscalED As notaFiscalED = DirectCast(Me.dtgNotaFiscal.ItemEDSelecionado, notaFiscalED)
                Dim nroChaveAcessoNFe As String
                nroChaveAcessoNFe = notaFiscalED.nroChaveAcessoNFe
                temChaveNFe = (Not nroChaveAcessoNFe Is Nothing)
            End If

            dtgNotaFiscal.getItemMenu("mnuPRLObjNovo").Enabled = cdvLogado And (SELTETOR.CdvPropriedades.CdvIntegrado_Saida = False Or SELTETOR.CdvPropriedades.ForcaTelaNfSaida = True)
            dtgNotaFiscal.getItemMenu("mnuPRLObjDetalhes").Enabled = itemSelecionado
            dtgNotaFiscal.getItemMenu("mnuPRLObjEditar").Enabled = itemSelecionado And cdvLogado And (Not temChaveNFe) And (SELTETOR.CdvPropriedades.CdvIntegrado_Saida = False Or SELTETOR.CdvPropriedades.ForcaTelaNfSaida = True)
            dtgNotaFiscal.getItemMenu("mnuPRLObjExcluir").Enabled = itemSelecionado And cdvLogado And (Not temChaveNFe) And (SELTETOR.CdvPropriedades.CdvIntegrado_Saida = False Or SELTETOR.CdvPropriedades.ForcaTelaNfSaida = True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Assigning the WithEvents field hooks the new form's update event; the form opens with
    ''' ShowForm's second argument set to False.
    ''' </summary>
    Private Sub Novo()

        Try
            mFrmNotaFiscalSaida = New FrmNotaFiscalSaida
            NorteNix.Util.FunGen.ShowForm(mFrmNotaFiscalSaida, False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub Detalhes(ByVal notaFiscalED As notaFiscalED)

        Try
            mFrmNotaFiscalSaida = New FrmNotaFiscalSaida(notaFiscalED, SELTETOR.tpAcaoTela.Consultar)
            NorteNix.Util.FunGen.ShowForm(mFrmNotaFiscalSaida, False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes through the service, then restarts the search from the first
    ''' page. If the service throws, the success message and the refresh are skipped.
    ''' </summary>
    Private Sub Excluir(ByVal notaFiscalED As notaFiscalED)

        Try
            If MsgBox("A nota fiscal de venda será excluída e todos os itens de estoque serão desvinculados. Deseja continuar?", MsgBoxStyle.YesNo, "Confirma Exclusão") = MsgBoxResult.Yes Then
                mNotaFiscalRN.excluiNotaSaida(notaFiscalED)
                SELTETOR.CCdvGen.Aviso("Registro excluído com sucesso!", "Confirmação de exclusão", MsgBoxStyle.OkOnly)
                Me.Localizar(False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub Editar(ByVal notaFiscalED As notaFiscalED)

        Try
            mFrmNotaFiscalSaida = New FrmNotaFiscalSaida(notaFiscalED, SELTETOR.tpAcaoTela.Atualizar)
            NorteNix.Util.FunGen.ShowForm(mFrmNotaFiscalSaida, False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Eventos Form"
#Region "Eventos Lista Notas Saida"
    ''' <summary>
    ''' Continues paging from the offset left by the previous Localizar call.
    ''' </summary>
    Private Sub dtgNotaFiscal_BotaoMaisClick(ByVal sender As Object, _
                          ByVal e As System.EventArgs) Handles dtgNotaFiscal.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Refreshes from the first page only while this list is visible.
    ''' </summary>
    Private Sub FrmNotaFiscalSaidaLista_notaFiscalSaidaAtualizado() Handles mFrmNotaFiscalSaida.notaFiscalSaidaAtualizado
        Try
            If Me.Visible Then
                Localizar(False)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotaFiscal_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscal.HabilitaItensMenuLista

        Try
            HabilitarItensMenu()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Supplies display text per column; columns not listed keep the grid's own value. A null name
    ''' or an unknown operation code leaves the cell unchanged.
    ''' </summary>
    Private Sub dtgNotaFiscal_CellAddValue(ByVal sender As Object, _
                                 ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) _
    Handles dtgNotaFiscal.CellAddValue
        Try
            Select Case e.ColunaED.Name
                Case "colNome" ' Coluna para o nome do Fornecedor e Cliente
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    If nota.nomePessoa IsNot Nothing Then
                        e.ValorCelula = nota.nomePessoa.ToUpper()
                    End If
                Case "colNumeroSerie" ' Coluna para exibição do número/série
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    e.ValorCelula = nota.nroNumero.ToString + "/" + nota.nroSerie.ToString
                Case "colTipoOperacao" ' Coluna para exibição do Tipo da Nota de Saída
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    If nota.tpOperacao = "V" Then
                        e.ValorCelula = "Venda"
                    ElseIf nota.tpOperacao = "T" Then
                        e.ValorCelula = "Transferência"
                    ElseIf nota.tpOperacao = "E" Then
                        e.ValorCelula = "Envio Conserto"
                    ElseIf nota.tpOperacao = "D" Then
                        e.ValorCelula = "Devolução"
                    End If
                Case "colDataEmissao"
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    ' ShortDate follows the current culture's date format.
                    e.ValorCelula = FormatDateTime(nota.dthEmissao, DateFormat.ShortDate)
                Case "situacao"
                    ' Precedence: a reversal protocol wins over a cancellation protocol, which
                    ' wins over tpSituacao; e.g. an invoice with both protocols shows "Estornada".
                    ' Among the rest, "A" shows "Emitida" and any other code shows "Inativa".
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    If Not String.IsNullOrEmpty(nota.nroProtocoloNFeEstorno) Then
                        e.ValorCelula = "Estornada"
                    ElseIf Not String.IsNullOrEmpty(nota.nroProtocoloCancelamento) Then
                        e.ValorCelula = "Cancelada"
                    ElseIf Not nota.tpSituacao.Trim.Equals("A") Then
                        e.ValorCelula = "Inativa"
                    ElseIf nota.tpSituacao.Trim.Equals("A") Then
                        e.ValorCelula = "Emitida"
                    End If
                Case "colValorNF"
                    Dim nota As notaFiscalED = CType(e.ObjetoED, notaFiscalED)
                    If nota.valorNotaFiscalSpecified Then
                        ' An unspecified value shows blank instead of zero.
                        e.ValorCelula = SELTETOR.CCdvGen.formataValor(CStr(nota.valorNotaFiscal))
                    Else
                        e.ValorCelula = ""
                    End If
            End Select
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Without a logged-in CDV a credentialed entry is required; the error is shown beside the
    ''' combo and no search is made.
    ''' </summary>
    Private Sub dtgNotaFiscal_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgNotaFiscal.BotaoLocalizarEnvia

        Try
            Me.prValidacao.Clear()
            If SELTETOR.CCdvGen.CDVLogado = False And String.IsNullOrEmpty(Me.cbCredenciado.Text) Then
                prValidacao.SetError(Me.cbCredenciado, "Informe o Credenciado.")
                Exit Sub
            End If

            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the grid and resets the search fields, then cancels the grid's own automatic
    ''' clearing.
    ''' </summary>
    Private Sub dtgNotaFiscal_BotaoLimparClick(ByVal sender As Object, _
                                        ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) _
                                        Handles dtgNotaFiscal.BotaoLimparClick

        Try
            If Me.dtgNotaFiscal.ContaItens > 0 Then
                Me.dtgNotaFiscal.ListClear()
            End If
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub dtgNotaFiscal_ItemMenuClicado(ByVal sender As Object, _
                                       ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) _
                                       Handles dtgNotaFiscal.ItemMenuClicado

        Try

            ' Read before dispatch; Novo ignores it, while the other actions rely on
            ' HabilitarItensMenu having enabled them only with a single selected row.
            Dim notaFiscalED As notaFiscalED = CType(Me.dtgNotaFiscal.ItemEDSelecionado, notaFiscalED)

            Select Case e.sToolName
                Case "mnuPRLObjNovo"
                    Me.Novo()

                Case "mnuPRLObjDetalhes"
                    Me.Detalhes(notaFiscalED)

                Case "mnuPRLObjEditar"
                    Me.Editar(notaFiscalED)

                Case "mnuPRLObjExcluir"
                    Me.Excluir(notaFiscalED)
            End Select

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' A positive type code fills the component combo with active components of that type and
    ''' unlocks it; otherwise the combo is locked and cleared, so no component filter from a
    ''' previous type remains.
    ''' </summary>
    Private Sub CdvVeiculo_TrocaTipoVeiculo(ByVal sender As Object, ByVal e As System.EventArgs) Handles CdvVeiculo.TrocaTipoVeiculo

        If CdvVeiculo.Cod_TipoVeiculo > 0 Then
            Dim tipoVeiculo As SELTETOR.CdvComponenteSoapWS.tipoVeiculoED = New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED()
            tipoVeiculo.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
            tipoVeiculo.codTipoVeiculoSpecified = True
            SELTETOR.CCdvGen.montaComboComponente(cbComponente, tipoVeiculo, True, SELTETOR.tpSituacao.Ativos, True)
            cbComponente.ReadOnly = False
        Else
            cbComponente.ReadOnly = True
            cbComponente.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Only a single selected row counts; any other selection stores Nothing, which the dialog
    ''' constructor returns to its caller.
    ''' </summary>
    Private Sub dtgNotaFiscal_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgNotaFiscal.BotaoOkClick

        Try
            If Me.dtgNotaFiscal.ContaItensSelecionados = 1 AndAlso dtgNotaFiscal.ItemEDSelecionado IsNot Nothing Then
                m_NFSelecionada = CType(Me.dtgNotaFiscal.ItemEDSelecionado, notaFiscalED)
            Else
                m_NFSelecionada = Nothing
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Handles both radio buttons: switches the document mask and removes any earlier validation
    ''' error, which was raised against the other document type.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles rbCNPJ.CheckedChanged, rbCPF.CheckedChanged

        Try
            If rbCPF.Checked Then
                Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            Else
                Me.txtCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
            prValidacao.RemoveError(Me.txtCPFCNPJ)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

End Class
