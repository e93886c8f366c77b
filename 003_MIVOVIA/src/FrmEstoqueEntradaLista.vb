' Lists stock entries from a SOAP stock service, pairing each search with a readable summary of
' the filters used and paging through results 50 at a time. The constructors set up the paging
' state, the service client and the filter controls, which differ between a logged-in credenciado
' and other users. Localizar turns the filter controls into an estoqueEntradaED criterion and
' appends each returned page to the grid. The grid's events run a fresh search or fetch the next
' page, format each cell, and open detail, edit or delete for the selected row after reloading its
' full record. The edit form's update event reloads the list from the first page.
Imports NorteNix
Imports SELTETOR
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Listas
Imports NorteNix.Controls.Member
Imports System.Text
Imports NorteNix.Controls.Wizards
Imports NorteNix.Controls.Relatorios

Public Class FrmEstoqueEntradaLista

#Region "Variáveis"
    ''' <summary>
    ''' Service client created once in the constructor and shared by Localizar, consultaEstoqueED
    ''' and Excluir.
    ''' </summary>
    Private mEstoqueRN As CdvEstoqueSoapWS.EstoqueSoapClient
    ''' <summary>
    ''' Paging state sent with every search: inicio is the row offset and tamanho the page size. A
    ''' fresh search resets inicio to 0, and each non-empty page advances it by tamanho.
    ''' </summary>
    Private mPropLista As CdvEstoqueSoapWS.propLista
    ''' <summary>
    ''' Declared WithEvents so that the edit form's estoqueEntradaAtualizado event reloads this
    ''' list. Only Editar assigns it; Detalhes uses a local variable, so consultation forms raise no
    ''' reload here.
    ''' </summary>
    Private WithEvents mFrmEstoqueEntrada As FrmEstoqueEntrada
#End Region

#Region "Construtores"
    Public Sub New()
        Try
            ' This call is required by the Windows Form Designer.
            InitializeComponent()

            ' Add any initialization after the InitializeComponent() call.
            mPropLista = New CdvEstoqueSoapWS.propLista
            ' Page size; Localizar also compares it with the returned row count to decide whether
            ' the grid's "more" button stays enabled.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            Dim itOrdem As New CdvEstoqueSoapWS.ordem
            ' Results are ordered by the internal entry number ascending, which keeps the
            ' offset-based pages in a fixed sequence between calls.
            itOrdem.propriedade = "nroIntEstoqueEntrada"
            itOrdem.asc = True
            mPropLista.ordem = New CdvEstoqueSoapWS.ordem() {itOrdem}

            ' The client comes from the shared factory, cast to the concrete SOAP client type.
            mEstoqueRN = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)

            ' Hides or fills the credenciado filter according to the login mode before the panels
            ' are laid out below.
            verificaLogado()

            CdvVeiculo.Inicializar()

            montaComboSimNao(cbAcoplado, True)
            montaComboSimNao(cbPrincipal, True)
            montaComboSituacaoPeca(cbSituacaoPeca, True)

            CdvNotaFiscalCompra.Inicializar()
            ' The purchase-note control hides fields that Localizar never reads; the search uses
            ' only number, series, observations, issue date and code.
            CdvNotaFiscalCompra.ExibeTipo = False
            CdvNotaFiscalCompra.ExibeEmissaoAte = False
            CdvNotaFiscalCompra.ExibeDigitacao = False
            CdvNotaFiscalCompra.ExibeTipoEntrada = False
            CdvNotaFiscalCompra.AlterarLinha_Observacao = 1
            ' Lays out the filter panels only after the purchase-note control has been configured,
            ' so it works from that control's current size.
            DimensionarPaineis()

            ' Each row action in the grid menu is tied to the matching ESTOQUEENTRADA permission
            ' in the CDV permission set.
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "CONSULTAR"))
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjExcluir").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "EXCLUIR"))
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjEditar").SetaPermissao(goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "ALTERAR"))
        Catch ex As Exception
            ' Errors go to TrataErro and are not rethrown, so the form can open with only part of
            ' its setup done.
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the list prefilled from a purchase note: number, series and the supplier's CPF/CNPJ.
    ''' It searches at once unless bExecutarLocaliza is False.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED, Optional ByVal bExecutarLocaliza As Boolean = True)
        Me.New()
        Try
            If Not notaFiscalED Is Nothing Then
                CdvNotaFiscalCompra.Numero = notaFiscalED.nroNumero
                CdvNotaFiscalCompra.Serie = notaFiscalED.nroSerie
                If Not notaFiscalED.pessoa Is Nothing Then
                    ' tpPessoa "F" selects CPF formatting; any other value selects CNPJ.
                    If notaFiscalED.pessoa.tpPessoa = "F" Then
                        txtCNPJCPF.Tipo = prCPFCNPJ.TipoDocumento.CPF
                    Else
                        txtCNPJCPF.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
                    End If
                    txtCNPJCPF.Text = formataDocumento(notaFiscalED.pessoa.tpPessoa, notaFiscalED.pessoa.nroCnpjcpf)
                End If

                If bExecutarLocaliza Then
                    ' Localizar is called directly here, so the credenciado check in
                    ' BotaoLocalizarValida is not applied. When nothing is found, the "not found"
                    ' notice is shown and the form closes itself.
                    Localizar(False)
                    If dtgEstoqueEntrada.ContaItens = 0 Then
                        Me.Close()
                        Exit Sub
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Métodos Privados"
    ''' <summary>
    ''' Sets up the two login modes. A logged-in credenciado gets no credenciado panel or column,
    ''' and the filters move up into its place; Localizar then forces the user's own client code.
    ''' Other users get a combo of active credenciados, and the grid loses its checkboxes.
    ''' </summary>
    Private Sub verificaLogado()
        Try
            If CDVLogado Then
                pnFiltros.Top = pnCredenciado.Top
                dtgEstoqueEntrada.BarraCriteriosAltura = pnFiltros.Height + pnFiltros.Top
                pnCredenciado.Visible = False
                cbCredenciado.Enabled = False
                cbCredenciado.Visible = False
                ' The column is hidden because a logged-in credenciado only ever sees its own
                ' entries.
                dtgEstoqueEntrada.Colunas.Item("Credenciado").Visible = False
            Else
                Call montaComboCredenciado(cbCredenciado, False, tpSituacao.Sel_Ativo)
                dtgEstoqueEntrada.CheckBoxes = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes a fully loaded entry after two business checks and a confirmation. A Nothing
    ''' argument, as returned by a failed consultaEstoqueED, does nothing.
    ''' </summary>
    Private Sub Excluir(ByVal estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED)
        Try
            If Not estoqueEntradaED Is Nothing Then
                ' Entries whose purchase note has finished data entry ("S", case-insensitive)
                ' cannot be deleted.
                If Not estoqueEntradaED.notaFiscalEntrada Is Nothing AndAlso String.Equals(estoqueEntradaED.notaFiscalEntrada.indDigitacaoFinalizada, "S", StringComparison.OrdinalIgnoreCase) Then
                    SELTETOR.CCdvGen.Aviso("Não é possível excluir este item pois sua Nota Fiscal de Compra já foi finalizada.", "Excluir Estoque", MsgBoxStyle.OkOnly)
                ElseIf String.Equals(estoqueEntradaED.indAcoplada, "S", StringComparison.OrdinalIgnoreCase) AndAlso _
                    (Not estoqueEntradaED.componente Is Nothing AndAlso String.Equals(estoqueEntradaED.componente.indComponentePrincipal, "S", StringComparison.OrdinalIgnoreCase)) Then
                    ' This branch is reached when the entry is coupled (indAcoplada "S") and its
                    ' component is flagged as principal; such an entry cannot be deleted.
                    SELTETOR.CCdvGen.Aviso("Não é possível excluir o componente principal acoplado.", "Excluir Estoque", MsgBoxStyle.OkOnly)
                Else
                    ' DefaultButton2 makes "No" the default answer, so pressing Enter does not
                    ' delete.
                    If MsgBox("Deseja realmente excluir o item selecionado?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirma Exclusão") = MsgBoxResult.Yes Then
                        mEstoqueRN.excluiEstoqueEntrada(estoqueEntradaED)
                        SELTETOR.CCdvGen.Aviso("Exclusão realizada com sucesso.", "Confirmação de exclusão", MsgBoxStyle.OkOnly)
                        ' Reloads from the first page so the deleted row disappears and the paging
                        ' offset starts over.
                        Localizar(False)
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the edit form for an active entry. Entries with tpSituacao "I" are refused. The form
    ''' is kept in the WithEvents field so that saving it reloads this list.
    ''' </summary>
    Private Sub Editar(ByVal estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED)
        Try
            If Not estoqueEntradaED Is Nothing Then
                If String.Equals(estoqueEntradaED.tpSituacao, "I", StringComparison.OrdinalIgnoreCase) Then
                    SELTETOR.CCdvGen.Aviso("Não é possível alterar este item pois ele está inativo.", "Editar Estoque", MsgBoxStyle.OkOnly)
                Else
                    mFrmEstoqueEntrada = New FrmEstoqueEntrada(tpAcaoTela.Edicao, estoqueEntradaED, Me)
                    ShowForm(mFrmEstoqueEntrada, True)
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the entry in consultation mode. The form is held only in a local variable, so it is
    ''' not wired to the reload event.
    ''' </summary>
    Private Sub Detalhes(ByVal estoqueEntradaED As CdvEstoqueSoapWS.estoqueEntradaED)
        Try
            If Not estoqueEntradaED Is Nothing Then
                Dim frmEstoque As FrmEstoqueEntrada = New FrmEstoqueEntrada(tpAcaoTela.Consulta, estoqueEntradaED, Me)
                ShowForm(frmEstoque, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the search. When bMais is False the grid is cleared and the offset reset, giving a new
    ''' search; when True the next page is appended to the rows already shown. Each filled filter
    ''' sets a criterion field and adds a "Label: value" line to the summary shown above the grid.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)
        Try
            If Not bMais Then
                If dtgEstoqueEntrada.ContaItens > 0 Then
                    dtgEstoqueEntrada.ListClear()
                End If
                mPropLista.inicio = 0
            End If
            Dim itCriterio As New CdvEstoqueSoapWS.estoqueEntradaED()
            Dim sCriterio As New StringBuilder()
            ' The combo is disabled only in logged-in mode, so a logged-in user is always filtered
            ' by its own client code. Other users are filtered by the chosen credenciado, and its
            ' text is stored in CdvSelecionado.
            If cbCredenciado.Enabled Then
                If Not CDVLogado AndAlso cbCredenciado.Value <> "" Then
                    If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                        CdvSelecionado = cbCredenciado.Text
                    End If

                    itCriterio.codCredenciado = cbCredenciado.Value
                    sCriterio.Append("Credenciado: ")
                    sCriterio.Append(cbCredenciado.Text.Trim)
                    sCriterio.AppendLine()
                ElseIf CDVLogado Then
                    itCriterio.codCredenciado = Servidor.FunServ.getMTM.Cliente
                End If
            ElseIf CDVLogado Then
                itCriterio.codCredenciado = Servidor.FunServ.getMTM.Cliente
            End If

            ' Nested criterion objects are created even when left empty. Numeric fields are sent
            ' only when their matching Specified flag is True, so unset numbers are left out of
            ' the request.
            itCriterio.notaFiscalEntrada = New CdvEstoqueSoapWS.notaFiscalED()
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Numero) Then
                ' A number that is not numeric makes this conversion throw; TrataErro handles it
                ' and no search is sent.
                itCriterio.notaFiscalEntrada.nroNumero = CType(CdvNotaFiscalCompra.Numero.Trim, Long)
                itCriterio.notaFiscalEntrada.nroNumeroSpecified = True
                sCriterio.Append("N° Nota Fiscal: ")
                sCriterio.Append(CdvNotaFiscalCompra.Numero.Trim)
                sCriterio.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Serie) Then
                itCriterio.notaFiscalEntrada.nroSerie = CdvNotaFiscalCompra.Serie.Trim
                sCriterio.Append("N° Série: ")
                sCriterio.Append(CdvNotaFiscalCompra.Serie.Trim)
                sCriterio.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Observacoes) Then
                itCriterio.notaFiscalEntrada.txtObs = CdvNotaFiscalCompra.Observacoes.Trim
                sCriterio.Append("Observações: ")
                sCriterio.Append(CdvNotaFiscalCompra.Observacoes.Trim)
                sCriterio.AppendLine()
            End If
            ' A date that does not parse is skipped without notice, rather than raising an error.
            If IsDate(CdvNotaFiscalCompra.DataEmissao) Then
                itCriterio.notaFiscalEntrada.dthEmissao = CDate(CdvNotaFiscalCompra.DataEmissao.Trim)
                itCriterio.notaFiscalEntrada.dthEmissaoSpecified = True
                sCriterio.Append("Data Emissão: ")
                sCriterio.Append(CdvNotaFiscalCompra.DataEmissao.Trim)
                sCriterio.AppendLine()
            End If
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Codigo) Then
                itCriterio.notaFiscalEntrada.nroNumeroInformadoCdv = CdvNotaFiscalCompra.Codigo
                sCriterio.Append("Código Nota Fiscal: ")
                sCriterio.Append(CdvNotaFiscalCompra.Codigo.Trim())
                sCriterio.AppendLine()
            End If
            If Not String.IsNullOrEmpty(txtCNPJCPF.Text) Then
                itCriterio.notaFiscalEntrada.nroCnpjcpf = txtCNPJCPF.Text.Trim
                sCriterio.Append("CPF / CNPJ: ")
                sCriterio.Append(txtCNPJCPF.Text.Trim)
                sCriterio.AppendLine()
            End If

            itCriterio.componente = New CdvEstoqueSoapWS.componenteED()
            ' The part object is created only when a component name is typed, and it matches on
            ' the reduced name.
            If Not String.IsNullOrEmpty(txtNomeComponente.Text.Trim) Then
                itCriterio.componente.pecaED = New CdvEstoqueSoapWS.pecaED()
                itCriterio.componente.pecaED.nomeReduzido = txtNomeComponente.Text.Trim
                sCriterio.Append("Nome Componente: ")
                sCriterio.Append(txtNomeComponente.Text.Trim)
                sCriterio.AppendLine()
            End If

            ' cbComponente is filled only after a vehicle type is chosen (see
            ' CdvVeiculo_TrocaTipoVeiculo); its Value is sent as the component's internal number.
            If Not String.IsNullOrEmpty(cbComponente.Text) Then
                itCriterio.componente.nroIntComponente = CType(cbComponente.Value, Long)
                itCriterio.componente.nroIntComponenteSpecified = True
                sCriterio.Append("Componente: ")
                sCriterio.Append(cbComponente.Text.Trim)
                sCriterio.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbPrincipal.Text) Then
                itCriterio.componente.indComponentePrincipal = cbPrincipal.Value.ToString
                sCriterio.Append("Principal: ")
                sCriterio.Append(cbPrincipal.Text.Trim)
                sCriterio.AppendLine()
            End If

            itCriterio.veiculo = New CdvEstoqueSoapWS.veiculoED()
            ' Plate takes priority; the chassis is used only when no plate is given, so the two
            ' are never combined.
            If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Placa) Then
                itCriterio.veiculo.txtPlaca = CdvVeiculo.Txt_Placa
                sCriterio.Append("Placa: ")
                sCriterio.Append(CdvVeiculo.Txt_Placa)
                sCriterio.AppendLine()
            ElseIf Not String.IsNullOrEmpty(CdvVeiculo.Txt_Chassi) Then
                itCriterio.veiculo.txtChassi = CdvVeiculo.Txt_Chassi
                sCriterio.Append("Chassi: ")
                sCriterio.Append(CdvVeiculo.Txt_Chassi)
                sCriterio.AppendLine()
            End If

            itCriterio.modelo = New CdvEstoqueSoapWS.modeloED()
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Modelo) Then
                itCriterio.modelo.nroIntModelo = CdvVeiculo.Nro_Int_Modelo
                itCriterio.modelo.nroIntModeloSpecified = True
                sCriterio.Append("Modelo: ")
                sCriterio.Append(CdvVeiculo.Nome_Modelo)
                sCriterio.AppendLine()
            End If
            itCriterio.modelo.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED()
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_TipoVeiculo) Then
                itCriterio.modelo.tipoVeiculoED.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
                itCriterio.modelo.tipoVeiculoED.codTipoVeiculoSpecified = True
                sCriterio.Append("Tipo Veículo: ")
                sCriterio.Append(CdvVeiculo.Nome_TipoVeiculo)
                sCriterio.AppendLine()
            End If

            itCriterio.modelo.marcaED = New CdvEstoqueSoapWS.marcaED()
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Marca) Then
                itCriterio.modelo.marcaED.nroIntMarca = CdvVeiculo.Cod_Marca
                itCriterio.modelo.marcaED.nroIntMarcaSpecified = True
                sCriterio.Append("Marca: ")
                sCriterio.Append(CdvVeiculo.Nome_Marca)
                sCriterio.AppendLine()
            End If

            ' Unlike model, type and brand, the model-year object is created only when a year is
            ' given.
            If Not String.IsNullOrEmpty(CdvVeiculo.Ano_Modelo) Then
                itCriterio.modeloAno = New CdvEstoqueSoapWS.modeloAnoED()
                itCriterio.modeloAno.ano = CdvVeiculo.Ano_Modelo
                itCriterio.modeloAno.anoSpecified = True
                sCriterio.Append("Ano: ")
                sCriterio.Append(CdvVeiculo.Ano_Modelo)
                sCriterio.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbAcoplado.Text) Then
                itCriterio.indAcoplada = cbAcoplado.Value.ToString
                sCriterio.Append("Acoplado: ")
                sCriterio.Append(cbAcoplado.Text.Trim)
                sCriterio.AppendLine()
            End If

            ' Index 0 of this combo is treated as "no filter" even though it has text.
            If Not String.IsNullOrEmpty(cbSituacaoPeca.Text) AndAlso cbSituacaoPeca.SelectedIndex > 0 Then
                itCriterio.codSitPecaEstoque = CType(cbSituacaoPeca.Value, Long)
                itCriterio.codSitPecaEstoqueSpecified = True
                sCriterio.Append("Situação Peça: ")
                sCriterio.Append(cbSituacaoPeca.Text.Trim)
                sCriterio.AppendLine()
            End If

            ' The summary is shown even if the service call below then fails.
            dtgEstoqueEntrada.BarraCriteriosInfoMsg = sCriterio.ToString()
            ' The shared paging state goes with the criterion, so the current offset decides which
            ' page comes back.
            itCriterio.propLista = mPropLista
            Dim vetEstoque As CdvEstoqueSoapWS.estoqueEntradaVO() = mEstoqueRN.listaPadraoEstoqueEntradaReduzida(itCriterio)
            If Not vetEstoque Is Nothing Then
                If vetEstoque.Length > 0 Then
                    dtgEstoqueEntrada.AddElemento(vetEstoque)
                    dtgEstoqueEntrada.AjustaTamanhoColunas()
                    ' The offset advances by the page size, not by the row count. Example: the
                    ' first page returns 50 rows, so inicio becomes 50 and "more" stays enabled.
                    ' The next page returns 20, so inicio becomes 100 and "more" is disabled
                    ' because 20 ≠ 50.
                    mPropLista.inicio += mPropLista.tamanho
                    dtgEstoqueEntrada.BotaoRodapeEnabled = (mPropLista.tamanho = vetEstoque.Length)
                Else
                    ' The "not found" notice appears only for a new search; an empty extra page
                    ' just disables the "more" button.
                    If Not bMais Then
                        SELTETOR.CCdvGen.Aviso("Nenhum item de estoque encontrado.", "Pesquisar Estoque", MsgBoxStyle.OkOnly)
                    End If
                    dtgEstoqueEntrada.BotaoRodapeEnabled = False
                End If
            Else
                If Not bMais Then
                    SELTETOR.CCdvGen.Aviso("Nenhum item de estoque encontrado.", "Pesquisar Estoque", MsgBoxStyle.OkOnly)
                End If
                dtgEstoqueEntrada.BotaoRodapeEnabled = False
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Grid rows hold the reduced VO, so the full entry is loaded again by its internal number
    ''' before any action. On any error, including a Nothing selection, it returns Nothing, and
    ''' Detalhes, Editar and Excluir then do nothing.
    ''' </summary>
    Private Function consultaEstoqueED(ByVal itemSelecionadoED As CdvEstoqueSoapWS.estoqueEntradaVO) As CdvEstoqueSoapWS.estoqueEntradaED
        Try
            Dim itConsultado As New CdvEstoqueSoapWS.estoqueEntradaED() With {.nroIntEstoqueEntradaSpecified = True, _
                                                                              .nroIntEstoqueEntrada = itemSelecionadoED.nroIntEstoqueEntrada}

            Return mEstoqueRN.consultaEstoqueEntrada(itConsultado)

        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Stacks the purchase-note, vehicle, component and options panels with 3-pixel gaps and sets
    ''' all of them to the widest width minus 2. Example: widths 500, 480, 460 and 470 all become
    ''' 498. It then sets the criteria bar height. In logged-in mode with pnFiltros at 300, that
    ''' gives 300 + 15 = 315. Otherwise it adds pnCredenciado.Height + 10 and grows pnFiltros by 40
    ''' first.
    ''' </summary>
    Private Sub DimensionarPaineis()
        CdvVeiculo.Location = New System.Drawing.Point(CdvVeiculo.Location.X, CdvNotaFiscalCompra.Location.Y + CdvNotaFiscalCompra.AlturaGb + 3)
        grpBoxComponente.Location = New Point(grpBoxComponente.Location.X, CdvVeiculo.Location.Y + CdvVeiculo.Height + 3)
        grpBoxOpcoes.Location = New Point(grpBoxOpcoes.Location.X, grpBoxComponente.Location.Y + grpBoxComponente.Height + 3)
        Dim largurasPaineis As Int32() = {CdvNotaFiscalCompra.Width,
            CdvVeiculo.Width,
            grpBoxComponente.Width,
            grpBoxOpcoes.Width}
        Dim maiorLargura As Int32 = 0
        ' Starts at 0; only the additions below set it.
        Dim alturasPaineis As Int32
        For cont As Int32 = 0 To largurasPaineis.Length - 1 Step 1
            If largurasPaineis(cont) > maiorLargura Then maiorLargura = largurasPaineis(cont)
        Next
        CdvNotaFiscalCompra.MinLarguraGB = maiorLargura - 2
        CdvVeiculo.MinLarguraGB = maiorLargura - 2
        grpBoxComponente.Width = maiorLargura - 2
        grpBoxOpcoes.Width = maiorLargura - 2

        If Not CDVLogado Then
            alturasPaineis += pnCredenciado.Height + 10
            pnFiltros.Height += 40
        End If
        alturasPaineis += pnFiltros.Height + 15
        dtgEstoqueEntrada.BarraCriteriosAltura = alturasPaineis
    End Sub
#End Region

#Region "Eventos dos Controles"
    ''' <summary>
    ''' Clears the rows and resets every search field on the form itself, then cancels the grid's
    ''' automatic clearing because the work is already done here.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_BotaoLimparClick(ByVal sender As Object, ByVal e As prDataGrid.BotaoLimparClickEventArgs) Handles dtgEstoqueEntrada.BotaoLimparClick
        Try
            If dtgEstoqueEntrada.ContaItens > 0 Then
                dtgEstoqueEntrada.ListClear()
            End If
            CCdvGen.ResetaCamposPesquisa(Me.Controls)
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Supplies each cell's display value from the reduced row object, by column name; other
    ''' columns are left to the grid.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_CellAddValue(ByVal sender As Object, ByVal e As norteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgEstoqueEntrada.CellAddValue
        Try
            Dim itEstoque As CdvEstoqueSoapWS.estoqueEntradaVO
            itEstoque = CType(e.ObjetoED, CdvEstoqueSoapWS.estoqueEntradaVO)
            Select Case e.ColunaED.Name
                Case "Codigo"
                    e.ValorCelula = itEstoque.nroNumeroInformadoCdv
                Case "NumeroSerie"
                    ' Joins note number and series with "/" only when both are present. Example:
                    ' 123 and "1" give "123/1", 0 and "1" give "1", and 123 with no series gives
                    ' "123".
                    e.ValorCelula = IIf(itEstoque.nroNumeroNF > 0, itEstoque.nroNumeroNF.ToString, "") & _
                                    IIf(itEstoque.nroNumeroNF > 0 AndAlso Not String.IsNullOrEmpty(itEstoque.nroSerieNF), "/", "") & _
                                    itEstoque.nroSerieNF
                Case "CPFCNPJ"
                    e.ValorCelula = formataDocumento(itEstoque.tpPessoaNF, itEstoque.nroCnpjcpf)
                Case "Placa"
                    e.ValorCelula = itEstoque.txtPlaca
                Case "MarcaModelo"
                    ' Builds "brand/model/year", with the year left out when 0. Example: "Fiat",
                    ' "Uno" and 2010 give "Fiat/Uno/2010". An empty brand and model with 2010
                    ' gives "/2010".
                    e.ValorCelula = itEstoque.nomeMarca & IIf(Not String.IsNullOrEmpty(itEstoque.nomeMarca) AndAlso Not String.IsNullOrEmpty(itEstoque.nomeModelo), "/", "") & itEstoque.nomeModelo & IIf(itEstoque.ano > 0, "/" & itEstoque.ano.ToString, "")
                Case "SituacaoPeca"
                    e.ValorCelula = BuscaDescricaoSituacaoPeca(CInt(itEstoque.codSitPecaEstoque))
                Case "Componente"
                    ' The checkbox is read when each cell is filled, so it affects only rows added
                    ' after it changes.
                    If chkNomeReduzido.Checked Then
                        e.ValorCelula = itEstoque.nomeReduzido
                    Else
                        e.ValorCelula = itEstoque.nomeCompletoComponente
                    End If
                Case "CodigoEstoque"
                    e.ValorCelula = itEstoque.nroIntEstoqueEntrada
                Case "Originario"
                    ' An origin number of 0 means the entry has no origin and shows as blank.
                    e.ValorCelula = IIf(itEstoque.nroIntEstoqueEntradaOrigem > 0, itEstoque.nroIntEstoqueEntradaOrigem.ToString, "")
                Case "Acoplado"
                    e.ValorCelula = BuscaDescricaoSimNao(itEstoque.indAcoplada)
            End Select

            itEstoque = Nothing
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches the grid menu. The two "new" actions open entry forms with no link back to this
    ''' list. Detail, edit and delete first reload the selected row's full record.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_ItemMenuClicado(ByVal sender As Object, ByVal e As prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEstoqueEntrada.ItemMenuClicado
        Try
            Dim frmEstoqueEntradaPorComponente As FrmEstoqueEntradaPorComponente
            Dim frmEstoqueEntradaPorSucata As FrmEstoqueEntradaPorSucata
            Select Case e.sToolName
                Case "mnuPRLObjNovoSucata"
                    frmEstoqueEntradaPorSucata = New FrmEstoqueEntradaPorSucata
                    ShowForm(frmEstoqueEntradaPorSucata, False)

                Case "mnuPRLObjNovoCodigoBarras"
                    frmEstoqueEntradaPorComponente = New FrmEstoqueEntradaPorComponente
                    ShowForm(frmEstoqueEntradaPorComponente, False)

                Case "mnuPRLObjDetalhes"
                    Detalhes(consultaEstoqueED(dtgEstoqueEntrada.ItemEDSelecionado))

                Case "mnuPRLObjEditar"
                    Editar(consultaEstoqueED(dtgEstoqueEntrada.ItemEDSelecionado))

                Case "mnuPRLObjExcluir"
                    Excluir(consultaEstoqueED(dtgEstoqueEntrada.ItemEDSelecionado))

            End Select
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Row actions are enabled only when exactly one row is selected and it has an object behind
    ''' it.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.HabilitaItensMenuLista
        Try
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjEditar").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1) AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1) AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing
            dtgEstoqueEntrada.getItemMenu("mnuPRLObjExcluir").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1) AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Users who are not credenciados must choose a credenciado. Any error held by prValidacao,
    ''' including ones left by other fields, cancels the search.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_BotaoLocalizarValida(ByVal sender As Object, ByVal e As prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgEstoqueEntrada.BotaoLocalizarValida
        Try
            prValidacao.RemoveError(cbCredenciado)
            If Not CDVLogado AndAlso String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
            End If
            e.bCancelaEnvio = prValidacao.Count > 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgEstoqueEntrada_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.BotaoLocalizarEnvia
        Try
            ' The search button always starts a new search from the first page.
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgEstoqueEntrada_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.BotaoMaisClick
        Try
            ' The grid's "more" button appends the next page using the offset saved in mPropLista.
            Localizar(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the typed document by length: 11 characters means CPF and 14 means CNPJ, and any
    ''' other non-empty length is an error. A valid value sets the field's document type, and an
    ''' invalid one keeps focus on the field.
    ''' </summary>
    Private Sub txtCNPJCPF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNPJCPF.Leave
        Dim sTmpCNPJCPF As String = ""
        sTmpCNPJCPF = txtCNPJCPF.Text

        prValidacao.RemoveError(txtCNPJCPF)
        If txtCNPJCPF.Text.Length = 11 Then 'CPF
            If Not ValidaCPF(txtCNPJCPF.Text) Then
                prValidacao.SetError(txtCNPJCPF, "Campo 'CPF' deve ser válido.")
                txtCNPJCPF.Focus()
            Else
                txtCNPJCPF.Tipo = prCPFCNPJ.TipoDocumento.CPF
            End If
        ElseIf txtCNPJCPF.Text.Length = 14 Then 'CNPJ
            If Not ValidaCNPJ(txtCNPJCPF.Text) Then
                prValidacao.SetError(txtCNPJCPF, "Campo 'CNPJ' deve ser válido.")
                txtCNPJCPF.Focus()
            Else
                txtCNPJCPF.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
            End If
        ElseIf txtCNPJCPF.Text.Length > 0 Then
            prValidacao.SetError(txtCNPJCPF, "Campo 'CNPJ\CPF' deve ser válido.")
            txtCNPJCPF.Focus()
        End If
        ' Writes back the text saved on entry, so changing Tipo above leaves the typed value as it
        ' was.
        txtCNPJCPF.Text = sTmpCNPJCPF
    End Sub

    Private Sub FrmEstoqueEntrada_estoqueAtualizado() Handles mFrmEstoqueEntrada.estoqueEntradaAtualizado
        Try
            ' Clears the list unconditionally, then starts a new search from offset 0 so the
            ' edited entry shows its saved values.
            dtgEstoqueEntrada.ListClear()
            Localizar(False)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The component list depends on the vehicle type. With a type chosen, the combo is loaded with
    ''' that type's active components and becomes editable. With none, it is locked and emptied, so
    ''' Localizar sends no component filter.
    ''' </summary>
    Private Sub CdvVeiculo_TrocaTipoVeiculo(ByVal sender As Object, ByVal e As System.EventArgs) Handles CdvVeiculo.TrocaTipoVeiculo
        If CdvVeiculo.Cod_TipoVeiculo > 0 Then
            Dim tipoVeiculoED As New CdvComponenteSoapWS.tipoVeiculoED()
            tipoVeiculoED.codTipoVeiculo = CType(CdvVeiculo.Cod_TipoVeiculo, Long)
            tipoVeiculoED.codTipoVeiculoSpecified = True

            montaComboComponente(cbComponente, tipoVeiculoED, True, tpSituacao.Sel_Ativo, True, False, False)
            cbComponente.ReadOnly = False
        Else
            cbComponente.ReadOnly = True
            cbComponente.Clear()
        End If
    End Sub
#End Region

End Class
