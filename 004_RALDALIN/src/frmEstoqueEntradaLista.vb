' Lists stock entry records from a web service in a paged grid. The list can be filtered by
' invoice, supplier document, component, vehicle, coupling and part situation, and the selected
' row can be viewed, edited or deleted. The constructor sets up the paging object, the service
' client, the login-dependent layout, the filter controls and the menu permissions; the second
' constructor can prefill invoice filters and search at once. Localizar builds one criteria object
' and a text summary from the filled fields, asks the service for one page, and advances
' mPropLista.primeiro so the grid's "more" button fetches the next page. Row actions first reload
' the full record by key through consultaEstoqueED, and the edit window's update event triggers a
' fresh search.
Imports SELTETOR

Public Class FrmEstoqueEntradaLista

#Region "Propriedades Privadas"

    ''' <summary>
    ''' Service client created once in the constructor and used by Localizar, consultaEstoqueED and
    ''' Excluir.
    ''' </summary>
    Private mEstoqueRN As CdvEstoqueWS.CdvEstoqueRNImplClient
    ''' <summary>
    ''' Paging and ordering sent with every list request: primeiro is the offset of the next page
    ''' and is reset to zero on each new search, and quantidade is the page size.
    ''' </summary>
    Private mPropLista As CdvEstoqueWS.propriedadesLista
    Private mNroIntModelo As Integer
    ''' <summary>
    ''' Held WithEvents so the edit window's estoqueEntradaAtualizado event reaches
    ''' FrmEstoqueEntrada_estoqueAtualizado; only Editar assigns it, so the window opened by
    ''' Detalhes raises nothing here.
    ''' </summary>
    Private WithEvents mFrmEstoqueEntrada As FrmEstoqueEntrada

#End Region

#Region "Metodos Construtores"

    ''' <summary>
    ''' Any exception during setup is passed to TrataErro, so the constructor completes with the
    ''' steps after the failing one skipped.
    ''' </summary>
    Public Sub New()
    Try
        'Este método é exigido pelo Windows Form Designer.
        InitializeComponent()

        'Monta a coleção de propriedades da lista de estoque de entrada.
        mPropLista = New CdvEstoqueWS.propriedadesLista
        ' Pages of 50 rows start at offset 0 and are ordered ascending by the entry's internal
        ' number, so successive offsets walk one fixed order.
        mPropLista.quantidade = 50
        mPropLista.primeiro = 0
        Dim oOrdem As New CdvEstoqueWS.ordem
        oOrdem.propriedade = "nroIntEstoqueEntrada"
        oOrdem.crescente = True
        mPropLista.ordenacao = New CdvEstoqueWS.ordem() {oOrdem}

        'Cria o WebService da regra de negócios do cadastro de estoque entrada.
        mEstoqueRN = NorteNix.Servidor.FunServ.CreateObjWebService(GetType(CdvEstoqueWS.CdvEstoqueRNImplClient))

        'Verificando se o sistema esta logado conforme perfil do usuário
        'caso seja do CDV deixamos desmarcado o campo credenciado e deixamos
        'invisiveis o mesmo.
        verificaLogado()

        'Inicializa controles.
        CdvVeiculo.Inicializar()
        ' The two yes/no combos and the part situation combo are filled here; Localizar reads
        ' their Value and Text and treats empty Text as no filter.
        CCdvGen.montaComboSimNao(Me.cbAcoplado, True)
        CCdvGen.montaComboSimNao(Me.cbPrincipal, True)
        CCdvGen.montaComboSituacaoPeca(Me.cbSituacaoPeca, True)
        CdvNotaFiscalCompra.Inicializar()
        ' Localizar reads only the number, series, observations, issue date and code of the
        ' invoice control.
        Me.CdvNotaFiscalCompra.ExibeTipo = False
        Me.CdvNotaFiscalCompra.ExibeEmissaoAte = False
        Me.CdvNotaFiscalCompra.ExibeDigitacao = False
        Me.CdvNotaFiscalCompra.AlterarLinha_Observacao = 1
        ' Runs after verificaLogado, so the criteria bar height it computes replaces the one
        ' verificaLogado set.
        DimensionarPaineis()

        'Seta as permissões nos botões para este formulário.
        dtgEstoqueEntrada.getItemMenu("mnuPRLObjDetalhes").SetaPermissao( _
            CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "CONSULTAR"))
        ' The detail, delete and edit items follow the consult, delete and alter permissions on
        ' the stock entry object; HabilitaItensMenuLista further enables them only for a single
        ' selected row.
        dtgEstoqueEntrada.getItemMenu("mnuPRLObjExcluir").SetaPermissao( _
            CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "EXCLUIR"))
        dtgEstoqueEntrada.getItemMenu("mnuPRLObjEditar").SetaPermissao( _
            CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "ALTERAR"))

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Me.New() must be the first statement, so all setup from the default constructor is done
    ''' before the invoice data is copied into the filters.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalWS.notaFiscalED, _
                   Optional ByVal bExecutarLocaliza As Boolean = True)
        Me.New()
    Try
        ' With no invoice, nothing is prefilled and no search runs, leaving an ordinary empty list
        ' form.
        If Not notaFiscalED Is Nothing Then
            CdvNotaFiscalCompra.Numero = notaFiscalED.nroNumero
            CdvNotaFiscalCompra.Serie = notaFiscalED.nroSerie
            If Not notaFiscalED.pessoa Is Nothing Then
                ' A person type of "F" selects the CPF mask, and any other value selects CNPJ; the
                ' number is then formatted by formataDocumento with the same type.
                If notaFiscalED.pessoa.tpPessoa = "F" Then
                    txtCNPJCPF.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
                Else
                    txtCNPJCPF.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
                End If
                txtCNPJCPF.Text = CCdvGen.formataDocumento(notaFiscalED.pessoa.tpPessoa, notaFiscalED.pessoa.nroCnpjcpf)
            End If
            ' Searches at once with only the invoice and document filters just set; when no rows
            ' come back, the form is closed and the constructor returns.
            If bExecutarLocaliza Then
                Call Localizar(False)
                If dtgEstoqueEntrada.ContaItens = 0 Then
                    Me.Close()
                    Exit Sub
                End If
            End If
        End If

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

#End Region

#Region "Metodos Privados"

    ''' <summary>
    ''' Adapts the form to the login profile. When CDVLogado is true, the credenciado filter and
    ''' column disappear and the filters panel moves up into the freed space; otherwise the combo is
    ''' filled with active entries and the grid's checkboxes are turned off.
    ''' </summary>
    Private Sub verificaLogado()
    Try
        'Caso seja cdv moto, deixamos a opção de pesquisa por credenciado invisivel.
        If CCdvGen.CDVLogado Then

            'Subimos a opção de filtros de pesquisa para ficar encima da opção de credenciados
            'já que o mesmo esta invisivel.
            Me.pnFiltros.Top = Me.pnCredenciado.Top

            'Aumentamos a altura da barra de critérios, para caber mais conteúdo.
            dtgEstoqueEntrada.BarraCriteriosAltura = Me.pnFiltros.Height + Me.pnFiltros.Top

            'Deixamos o painel de credenciados invisivel.
            Me.pnCredenciado.Visible = False
            ' Disabling the combo matters beyond looks: Localizar checks Enabled and, when it is
            ' false, filters by the current client from getMTM instead of the combo.
            Me.cbCredenciado.Enabled = False
            Me.cbCredenciado.Visible = False
            'Ocultamos a coluna de credenciados pois não ferá sentido a mesma pois o mesmo estoque estará sendo vizualizado.
            dtgEstoqueEntrada.Colunas.Item("Credenciado").Visible = False

        Else
            'Senão estiver logado com perfil cdv, montamos o combo de credenciados.
            CCdvGen.montaComboCredenciado(Me.cbCredenciado, False, SELTETOR.tpSituacao.tpAtivo)


            Me.dtgEstoqueEntrada.CheckBoxes = False

        End If

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Unlocks the component combo; CdvVeiculo_TrocaTipoVeiculo sets the same flag from the chosen
    ''' vehicle type.
    ''' </summary>
    Private Sub RemoveFiltrosReadOnly()
    Try

        Me.cbComponente.ReadOnly = False

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Deletes a full record after two business guards and a confirmation; a Nothing argument,
    ''' which consultaEstoqueED returns after an error, does nothing.
    ''' </summary>
    Private Sub Excluir(ByVal estoqueEntradaED As CdvEstoqueWS.estoqueEntradaED)
    Try
        If Not estoqueEntradaED Is Nothing Then
            If Not estoqueEntradaED.notaFiscalEntrada Is Nothing Then
                ' A finalized invoice ("S" in any case) blocks the deletion before the user is
                ' asked anything.
                If String.Equals(estoqueEntradaED.notaFiscalEntrada.indDigitacaoFinalizada, "S", StringComparison.OrdinalIgnoreCase) Then
                    NorteNix.Util.FunGen.Aviso("Não é possível excluir este item pois sua Nota Fiscal de Compra já foi finalizada.", Nothing)
                    Exit Sub
                End If
            End If
            
            ' A coupled entry whose component is flagged principal cannot be deleted; coupled
            ' entries with no component object, or with a non-principal component, pass.
            If String.Equals(estoqueEntradaED.indAcoplada, "S", StringComparison.OrdinalIgnoreCase) Then
                If Not estoqueEntradaED.componente Is Nothing Then
                    If String.Equals(estoqueEntradaED.componente.indComponentePrincipal, "S", StringComparison.OrdinalIgnoreCase) Then
                        NorteNix.Util.FunGen.Aviso("Não é possível excluir o componente principal acoplado.", Nothing)
                        Exit Sub
                    End If
                End If
            End If
            Dim opcao As Microsoft.VisualBasic.MsgBoxResult
            ' DefaultButton2 makes No the default button, so pressing Enter does not delete.
            opcao = MsgBox("Deseja realmente excluir o item selecionado?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Confirma Exclusão")
            'Se o usuário optou pelo sim
            If opcao = MsgBoxResult.Yes Then
                mEstoqueRN.excluiEstoqueEntrada(estoqueEntradaED)
                MsgBox("Exclusão realizada com sucesso.", MsgBoxStyle.OkOnly, "Confirmação de exclusão")
                ' Reloads from the first page so the removed row disappears and paging starts
                ' over.
                Me.Localizar(False)
            End If
        End If


    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Opens the editor only for an active record, refusing situation "I"; only the key is passed
    ''' to the editor, together with this form.
    ''' </summary>
    Private Sub Editar(ByVal estoqueEntradaED As CdvEstoqueWS.estoqueEntradaED)
    Try
        If Not estoqueEntradaED Is Nothing Then
            If String.Equals(estoqueEntradaED.tpSituacao, "I", StringComparison.OrdinalIgnoreCase) Then
                NorteNix.Util.FunGen.Aviso("Não é possível alterar este item pois ele está inativo.", Nothing)
                Exit Sub
            End If

            ' Stored in the WithEvents field so that a save in the editor refreshes this list.
            Me.mFrmEstoqueEntrada = New FrmEstoqueEntrada(SELTETOR.tpAcaoTela.tpAlterar, New CdvEstoqueSoapWS.estoqueEntradaED With {.nroIntEstoqueEntrada = estoqueEntradaED.nroIntEstoqueEntrada}, Me)
            NorteNix.Util.FunGen.ShowForm(Me.mFrmEstoqueEntrada, True)

        End If

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Opens a view of the record by key; the window is kept in a local variable, so its events are
    ''' not handled here.
    ''' </summary>
    Private Sub Detalhes(ByVal estoqueEntradaED As CdvEstoqueWS.estoqueEntradaED)
    Try
        If Not estoqueEntradaED Is Nothing Then
            Dim oFrmEstoqueEntrada As New FrmEstoqueEntrada(SELTETOR.tpAcaoTela.tpConsultar, New CdvEstoqueSoapWS.estoqueEntradaED With {.nroIntEstoqueEntrada = estoqueEntradaED.nroIntEstoqueEntrada}, Me)
            NorteNix.Util.FunGen.ShowForm(oFrmEstoqueEntrada, False)
        End If

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

#End Region

#Region "Metodos Publicos"

    ''' <summary>
    ''' When bMais is False, a new search starts: the grid is cleared and the offset goes back to 0.
    ''' When bMais is True, the rows are kept and the next page is fetched from the current offset,
    ''' using the filters currently on screen.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)
    Try
        Dim listaEstoqueEntrada() As CdvEstoqueWS.estoqueEntradaReduzED
        If bMais = False Then
            If dtgEstoqueEntrada.ContaItens > 0 Then
                dtgEstoqueEntrada.ListClear()
            End If
            mPropLista.primeiro = 0
        End If

        ' Each filled field is written both into this criteria object and as a "Label: value" line
        ' in sFiltros, which becomes the criteria bar text.
        Dim oEstoqueEntrada As New CdvEstoqueWS.estoqueEntradaED
        Dim sFiltros As New System.Text.StringBuilder

        'Exibindo e preenchendo dados informados no filtro de credenciado.
        If Me.cbCredenciado.Enabled Then 'se caso o combo estiver habilitado

            ' When CDVLogado is true, every branch ends with the current client code from getMTM
            ' and the combo is never consulted; otherwise an empty combo value leaves
            ' codCredenciado unset.
            If Not SELTETOR.CCdvGen.CDVLogado Then 'Caso o usuario não tenha logado no sistema.
                If Me.cbCredenciado.Value <> "" Then
                    oEstoqueEntrada.codCredenciado = Me.cbCredenciado.Value
                    sFiltros.Append("Credenciado: ")
                    sFiltros.Append(Me.cbCredenciado.Text.Trim())
                    sFiltros.AppendLine()
                End If
            Else
                'Então pega a oficina corrente de onde o módulo esta rodando para conseguir trazer suas informação na lista.
                If SELTETOR.CCdvGen.CDVLogado Then
                    oEstoqueEntrada.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                End If
            End If
        Else 'Caso o combo não esteja habilitado, foi selecionado de onde estamos executando o módulo.
            If SELTETOR.CCdvGen.CDVLogado Then
                oEstoqueEntrada.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            End If
        End If

        'Exibindo e preenchendo dados informados no filtro de nota fiscal.
        oEstoqueEntrada.notaFiscalEntrada = New CdvEstoqueWS.notaFiscalED
        If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Numero) Then
            oEstoqueEntrada.notaFiscalEntrada.nroNumero = Me.CdvNotaFiscalCompra.Numero.Trim
            ' Web-service proxies send a value-type field only when its matching Specified flag is
            ' True, so each numeric or date filter sets the flag together with the value.
            oEstoqueEntrada.notaFiscalEntrada.nroNumeroSpecified = True
            sFiltros.Append("N° Nota Fiscal: ")
            sFiltros.Append(Me.CdvNotaFiscalCompra.Numero.Trim)
            sFiltros.AppendLine()
        End If
        If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Serie) Then
            oEstoqueEntrada.notaFiscalEntrada.nroSerie = Me.CdvNotaFiscalCompra.Serie.Trim
            sFiltros.Append("N° Série: ")
            sFiltros.Append(Me.CdvNotaFiscalCompra.Serie.Trim)
            sFiltros.AppendLine()
        End If
        If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Observacoes) Then
            oEstoqueEntrada.notaFiscalEntrada.txtObs = Me.CdvNotaFiscalCompra.Observacoes.Trim
            sFiltros.Append("Observações: ")
            sFiltros.Append(Me.CdvNotaFiscalCompra.Observacoes.Trim)
            sFiltros.AppendLine()
        End If
        ' The issue date filter is used only when the text parses as a date; partial or invalid
        ' input is ignored without notice.
        If IsDate(Me.CdvNotaFiscalCompra.DataEmissao) Then
            oEstoqueEntrada.notaFiscalEntrada.dthEmissao = Me.CdvNotaFiscalCompra.DataEmissao.Trim
            oEstoqueEntrada.notaFiscalEntrada.dthEmissaoSpecified = True
            sFiltros.Append("Data Emissão: ")
            sFiltros.Append(Me.CdvNotaFiscalCompra.DataEmissao.Trim)
            sFiltros.AppendLine()
        End If
        If Not String.IsNullOrEmpty(Me.CdvNotaFiscalCompra.Codigo) Then
            oEstoqueEntrada.notaFiscalEntrada.nroNumeroInformadoCdv = Me.CdvNotaFiscalCompra.Codigo
            sFiltros.Append("Código Nota Fiscal: ")
            sFiltros.Append(Me.CdvNotaFiscalCompra.Codigo.Trim)
            sFiltros.AppendLine()
        End If

        'Exibindo e preenchendo dados informados no filtro CPF/CNJP.
        If Not String.IsNullOrEmpty(Me.txtCNPJCPF.Text) Then
            oEstoqueEntrada.notaFiscalEntrada.nroCnpjcpf = Me.txtCNPJCPF.Text.Trim
            sFiltros.Append("CPF / CNPJ: ")
            sFiltros.Append(Me.txtCNPJCPF.Text.Trim)
            sFiltros.AppendLine()
        End If


        'Exibindo e preenchendo filtros do componente.
        oEstoqueEntrada.componente = New CdvEstoqueWS.componenteED
        ' pecaED is created only when a name is typed, unlike the componente object around it,
        ' which is always created.
        If Not String.IsNullOrEmpty(Me.txtNomeComponente.Text.Trim) Then
            oEstoqueEntrada.componente.pecaED = New CdvEstoqueWS.pecaED
            oEstoqueEntrada.componente.pecaED.nomeReduzido = Me.txtNomeComponente.Text.Trim
            sFiltros.Append("Nome Componente: ")
            sFiltros.Append(Me.txtNomeComponente.Text.Trim)
            sFiltros.AppendLine()
        End If
        ' cbComponente has text only after a vehicle type filled it in
        ' CdvVeiculo_TrocaTipoVeiculo; clearing the type empties the combo and drops this filter.
        If Not String.IsNullOrEmpty(Me.cbComponente.Text) Then
            oEstoqueEntrada.componente.nroIntComponente = Me.cbComponente.Value
            oEstoqueEntrada.componente.nroIntComponenteSpecified = True
            sFiltros.Append("Componente: ")
            sFiltros.Append(Me.cbComponente.Text.Trim)
            sFiltros.AppendLine()
        End If
        If Not String.IsNullOrEmpty(Me.cbPrincipal.Text) Then
            oEstoqueEntrada.componente.indComponentePrincipal = Me.cbPrincipal.Value.ToString()
            sFiltros.Append("Principal: ")
            sFiltros.Append(Me.cbPrincipal.Text.Trim)
            sFiltros.AppendLine()
        End If

        'Exibindo e preenchendo filtros do veiculo
        oEstoqueEntrada.veiculo = New CdvEstoqueWS.veiculoED
        If Not String.IsNullOrEmpty(Me.CdvVeiculo.Txt_Placa) Then
            oEstoqueEntrada.veiculo.txtPlaca = Me.CdvVeiculo.Txt_Placa
            sFiltros.Append("Placa: ")
            sFiltros.Append(Me.CdvVeiculo.Txt_Placa)
            sFiltros.AppendLine()
        End If
        oEstoqueEntrada.modelo = New CdvEstoqueWS.modeloED
        If Not String.IsNullOrEmpty(Me.CdvVeiculo.Nome_Modelo) Then
            oEstoqueEntrada.modelo.nroIntModelo = Me.CdvVeiculo.Nro_Int_Modelo
            oEstoqueEntrada.modelo.nroIntModeloSpecified = True
            sFiltros.Append("Modelo: ")
            sFiltros.Append(Me.CdvVeiculo.Nome_Modelo)
            sFiltros.AppendLine()
        End If
        oEstoqueEntrada.modelo.tipoVeiculoED = New CdvEstoqueWS.tipoVeiculoED()
        If Not String.IsNullOrEmpty(Me.CdvVeiculo.Nome_TipoVeiculo) Then
            oEstoqueEntrada.modelo.tipoVeiculoED.codTipoVeiculo = Me.CdvVeiculo.Cod_TipoVeiculo
            oEstoqueEntrada.modelo.tipoVeiculoED.codTipoVeiculoSpecified = True
            sFiltros.Append("Tipo Veículo: ")
            sFiltros.Append(Me.CdvVeiculo.Nome_TipoVeiculo)
            sFiltros.AppendLine()
        End If
        oEstoqueEntrada.modelo.marcaED = New CdvEstoqueWS.marcaED()
        If Not String.IsNullOrEmpty(Me.CdvVeiculo.Nome_Marca) Then
            oEstoqueEntrada.modelo.marcaED.nroIntMarca = Me.CdvVeiculo.Cod_Marca
            oEstoqueEntrada.modelo.marcaED.nroIntMarcaSpecified = True
            sFiltros.Append("Marca: ")
            sFiltros.Append(Me.CdvVeiculo.Nome_Marca)
            sFiltros.AppendLine()
        End If
        ' modeloAno is created only when a year is given; a non-numeric year makes CType throw,
        ' the error goes to TrataErro and no search is sent.
        If Not String.IsNullOrEmpty(Me.CdvVeiculo.Ano_Modelo) Then
            oEstoqueEntrada.modeloAno = New CdvEstoqueWS.modeloAnoED
            oEstoqueEntrada.modeloAno.ano = CType(Me.CdvVeiculo.Ano_Modelo, Long)
            oEstoqueEntrada.modeloAno.anoSpecified = True
            sFiltros.Append("Ano: ")
            sFiltros.Append(Me.CdvVeiculo.Ano_Modelo)
            sFiltros.AppendLine()
        End If

        'Exibindo e preenchendo filtros do acoplado
        If Not String.IsNullOrEmpty(Me.cbAcoplado.Text) Then
            oEstoqueEntrada.indAcoplada = Me.cbAcoplado.Value.ToString()
            sFiltros.Append("Acoplado: ")
            sFiltros.Append(Me.cbAcoplado.Text.Trim)
            sFiltros.AppendLine()
        End If

        'Exibindo e preenchendo filtros de situação de peça
        If Not String.IsNullOrEmpty(Me.cbSituacaoPeca.Text) AndAlso Me.cbSituacaoPeca.SelectedIndex > 0 Then
            ' The SelectedIndex > 0 test means the entry at index 0 is never sent as a part
            ' situation filter.
            oEstoqueEntrada.codSitPecaEstoque = Me.cbSituacaoPeca.Value
            oEstoqueEntrada.codSitPecaEstoqueSpecified = True
            sFiltros.Append("Situação Peça: ")
            sFiltros.Append(Me.cbSituacaoPeca.Text.Trim)
            sFiltros.AppendLine()
        End If

        ' The summary is set before the call, so it shows the requested criteria even when the
        ' search finds nothing or fails.
        dtgEstoqueEntrada.BarraCriteriosInfoMsg = sFiltros.ToString

        ' One request returns at most quantidade rows, starting at primeiro.
        listaEstoqueEntrada = Me.mEstoqueRN.listaPadraoEstoqueEntradaReduzida(oEstoqueEntrada, Me.mPropLista)

        If Not listaEstoqueEntrada Is Nothing Then
            If listaEstoqueEntrada.Length > 0 Then
                Me.dtgEstoqueEntrada.AddElemento(listaEstoqueEntrada)
                Me.dtgEstoqueEntrada.AjustaTamanhoColunas()

                'Avança a posição inicial da próxima busca.
                Me.mPropLista.primeiro += Me.mPropLista.quantidade

                ' After a full page the offset moves by 50, for example from 0 to 50, and the more
                ' button stays enabled because 50 rows equals the page size. A page of 37 rows
                ' also advances the offset, but it disables the button and so marks the end of the
                ' list.
                Me.dtgEstoqueEntrada.BotaoRodapeEnabled = (mPropLista.quantidade = listaEstoqueEntrada.Length)
            Else
                ' The empty-result notice appears only for a new search; an empty "more" page just
                ' disables the button.
                If Not bMais Then
                    NorteNix.Util.FunGen.Aviso("Nenhum item de estoque encontrado.", Nothing)
                End If
                Me.dtgEstoqueEntrada.BotaoRodapeEnabled = False
            End If
        Else
            If Not bMais Then
                NorteNix.Util.FunGen.Aviso("Nenhum item de estoque encontrado.", Nothing)
            End If
            Me.dtgEstoqueEntrada.BotaoRodapeEnabled = False
        End If

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Turns the reduced grid row into the full record by asking the service for it by internal
    ''' number. With no row selected, the property access throws; that error, like a service
    ''' failure, goes to TrataErro and Nothing is returned, which Detalhes, Editar and Excluir
    ''' ignore.
    ''' </summary>
    Private Function consultaEstoqueED(ByVal itemSelecionadoED As CdvEstoqueWS.estoqueEntradaReduzED) As CdvEstoqueWS.estoqueEntradaED
    Try
        Dim estoqueED As New CdvEstoqueWS.estoqueEntradaED
        estoqueED.nroIntEstoqueEntradaSpecified = True
        estoqueED.nroIntEstoqueEntrada = itemSelecionadoED.nroIntEstoqueEntrada
        Return Me.mEstoqueRN.consultaSimplesEstoqueEntrada(estoqueED)

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
        Return Nothing
    End Try
    End Function

#End Region

    ''' <summary>
    ''' Stacks the filter boxes vertically, gives them one common width and sizes the grid's
    ''' criteria bar from the panel heights.
    ''' </summary>
    Private Sub DimensionarPaineis()
        ' Starts at zero and adds up the panel heights that make up the criteria bar.
        Dim intAlturaEsq As Integer
        'coloca o veículo abaixo da nota fiscal
        CdvVeiculo.Location = New Point(CdvVeiculo.Location.X, CdvNotaFiscalCompra.Location.Y + CdvNotaFiscalCompra.AlturaGb + 3)

        'coloca as opções abaixo das caixas de selecao
        grpBoxComponente.Location = New Point(grpBoxComponente.Location.X, CdvVeiculo.Location.Y + CdvVeiculo.Height + 3)
        grpBoxOpcoes.Location = New Point(grpBoxOpcoes.Location.X, grpBoxComponente.Location.Y + grpBoxComponente.Height + 3)

        'alinha todos os GB na mesma largura, a maior
        Dim arrLarguras() As Integer = New Integer() {CdvNotaFiscalCompra.Width, CdvVeiculo.Width, grpBoxComponente.Width, grpBoxOpcoes.Width}
        Dim intMaiorLargura As Integer = 0
        ' Finds the widest box among the four: widths 400, 380, 420 and 390 give 420, and every
        ' box is then set to 418.
        For intCont As Integer = 0 To arrLarguras.Length - 1
            If arrLarguras(intCont) > intMaiorLargura Then intMaiorLargura = arrLarguras(intCont)
        Next

        With CdvNotaFiscalCompra
            .MinLarguraGB = intMaiorLargura - 2
        End With
        With CdvVeiculo
            .MinLarguraGB = intMaiorLargura - 2
        End With
        grpBoxComponente.Width = intMaiorLargura - 2
        grpBoxOpcoes.Width = intMaiorLargura - 2

        'Já que o Panel Filtro está Abaixo do Panel Credenciado, dimensiona o dtbGrid, de acordo com os dois painels
        If Not SELTETOR.CCdvGen.CDVLogado Then

            'Aumenta altura do pnFiltro conforme altura do Credenciado
            intAlturaEsq = intAlturaEsq + Me.pnCredenciado.Height + 10
            ' Without CDVLogado, the credenciado panel is counted above the filters and the
            ' filters panel grows by 40. For example, credenciado 50 and filters 200 give 60, then
            ' 60 + 240 + 15 = 315 for the bar; with CDVLogado only the filters count, giving 200 +
            ' 15 = 215.
            Me.pnFiltros.Height = Me.pnFiltros.Height + 40
        End If

        'Da uma altura para o dtg lista filtros
        intAlturaEsq = intAlturaEsq + Me.pnFiltros.Height + 15


        dtgEstoqueEntrada.BarraCriteriosAltura = intAlturaEsq

    End Sub

#Region "Prop dtgEstoqueEntrada"

    ''' <summary>
    ''' Clears the rows and resets the search fields itself, then cancels the grid's automatic
    ''' clearing so only this reset applies; the offset is reset by the next Localizar(False).
    ''' </summary>
    Private Sub dtgEstoqueEntrada_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgEstoqueEntrada.BotaoLimparClick
    Try

        If Me.dtgEstoqueEntrada.ContaItens > 0 Then
            Me.dtgEstoqueEntrada.ListClear()
        End If
        SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
        e.bCancelaLimpezaAutomatica = True

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Fills one cell per call from the reduced row, chosen by column name; a column name not
    ''' listed leaves the value as the grid gave it.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgEstoqueEntrada.CellAddValue
    Try
        Dim estoqueReduzED As CdvEstoqueWS.estoqueEntradaReduzED = CType(e.ObjetoED, CdvEstoqueWS.estoqueEntradaReduzED)
        Select Case e.ColunaED.Name
            Case "Codigo"
                e.ValorCelula = estoqueReduzED.nroNumeroInformadoCdv
            Case "NumeroSerie"
                ' Number and series are joined with "/" only when both exist: number 123 and
                ' series "1" give "123/1", number 0 with series "1" gives "1", and number 123 with
                ' no series gives "123".
                e.ValorCelula = CType(IIf(estoqueReduzED.nroNumeroNF > 0, estoqueReduzED.nroNumeroNF.ToString(), ""), String) & _
                                IIf((estoqueReduzED.nroNumeroNF > 0 AndAlso Not String.IsNullOrEmpty(estoqueReduzED.nroSerieNF)), "/", "") & _
                                estoqueReduzED.nroSerieNF
            Case "CPFCNPJ"
                e.ValorCelula = CCdvGen.formataDocumento(estoqueReduzED.tpPessoaNF, estoqueReduzED.nroCnpjcpf)
            Case "Placa"
                e.ValorCelula = estoqueReduzED.txtPlaca
            Case "MarcaModelo"
                ' Brand, model and year become text such as "X/Y/7". The slash between brand and
                ' model appears only when both are present, and the year is appended with its own
                ' slash only when it is greater than zero.
                e.ValorCelula = estoqueReduzED.nomeMarca & _
                                IIf((Not String.IsNullOrEmpty(estoqueReduzED.nomeMarca) AndAlso Not String.IsNullOrEmpty(estoqueReduzED.nomeModelo)), "/", "") & _
                                estoqueReduzED.nomeModelo & _
                                IIf(estoqueReduzED.ano > 0, "/" & estoqueReduzED.ano.ToString(), "")
            Case "SituacaoPeca"
                e.ValorCelula = CCdvGen.BuscaDescricaoSituacaoPeca(estoqueReduzED.codSitPecaEstoque)
            Case "Componente"
                ' The checkbox is read each time a component cell is built, choosing the short
                ' name or the full component name.
                If Me.chkNomeReduzido.Checked Then
                    e.ValorCelula = estoqueReduzED.nomeReduzido
                Else
                    e.ValorCelula = estoqueReduzED.nomeCompletoComponente
                End If
            Case "CodigoEstoque"
                e.ValorCelula = estoqueReduzED.nroIntEstoqueEntrada
            Case "Originario"
                ' The origin entry number is shown only when positive; zero displays as empty.
                e.ValorCelula = IIf(estoqueReduzED.nroIntEstoqueEntradaOrigem > 0, estoqueReduzED.nroIntEstoqueEntradaOrigem.ToString(), "")
            Case "Acoplado"
                e.ValorCelula = CCdvGen.BuscaDescricaoSimNao(estoqueReduzED.indAcoplada)
        End Select
        estoqueReduzED = Nothing

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Routes menu commands: the two new-entry items open their own windows, and the three row
    ''' actions fetch the full record for the selected row before acting.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgEstoqueEntrada.ItemMenuClicado
    Try

        Select Case e.sToolName

            Case "mnuPRLObjNovoSucata"
                Dim frmSucata As New FrmEstoqueEntradaPorSucata()
                NorteNix.Util.FunGen.ShowForm(frmSucata, False)

            Case "mnuPRLObjNovoCodigoBarras"
                Dim frmComponente As New FrmComponentePassivo()
                NorteNix.Util.FunGen.ShowForm(frmComponente, False)

            Case "mnuPRLObjDetalhes"
                Detalhes(consultaEstoqueED(Me.dtgEstoqueEntrada.ItemEDSelecionado))

            Case "mnuPRLObjEditar"
                Editar(consultaEstoqueED(Me.dtgEstoqueEntrada.ItemEDSelecionado))

            Case "mnuPRLObjExcluir"
                Excluir(consultaEstoqueED(Me.dtgEstoqueEntrada.ItemEDSelecionado))

        End Select

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    Private Sub dtgEstoqueEntrada_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.HabilitaItensMenuLista
    Try
        ' Each row action needs exactly one selected row with an object behind it.
        Me.dtgEstoqueEntrada.getItemMenu("mnuPRLObjEditar").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1 AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing)
        Me.dtgEstoqueEntrada.getItemMenu("mnuPRLObjDetalhes").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1 AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing)
        Me.dtgEstoqueEntrada.getItemMenu("mnuPRLObjExcluir").Enabled = (dtgEstoqueEntrada.ContaItensSelecionados = 1 AndAlso Not dtgEstoqueEntrada.ItemEDSelecionado Is Nothing)

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Without CDVLogado the credenciado is required. The validator's total error count decides
    ''' whether the search is sent, so an error left on another control, such as an invalid
    ''' document, also blocks it.
    ''' </summary>
    Private Sub dtgEstoqueEntrada_BotaoLocalizarValida(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLocalizarValidaEventArgs) Handles dtgEstoqueEntrada.BotaoLocalizarValida
    Try
        'Remove a mensagem de erro
        prValidacao.RemoveError(Me.cbCredenciado)

        If Not SELTETOR.CCdvGen.CDVLogado Then
            If String.IsNullOrEmpty(Me.cbCredenciado.Text.Trim) Then
                Me.prValidacao.SetError(Me.cbCredenciado, "Informe o Credenciado.")
            End If
        End If

        'Não permitir que o botão localizar seja enviado, se existir algum erro
        e.bCancelaEnvio = (prValidacao.Count > 0)

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    Private Sub dtgEstoqueEntrada_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.BotaoLocalizarEnvia
    Try

        ' A search started by the button always begins again from the first page.
        Localizar(False)


    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    Private Sub dtgEstoqueEntrada_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgEstoqueEntrada.BotaoMaisClick
    Try
        ' Fetches the next page using the offset left by the previous Localizar.
        Localizar(True)

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    ''' <summary>
    ''' Checks the typed document by length: 11 characters are validated as CPF, 14 as CNPJ, and any
    ''' other non-empty length fails. A failed check sets a validator error, which blocks the next
    ''' search, and returns focus to the field.
    ''' </summary>
    Private Sub txtCNPJCPF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCNPJCPF.Leave
        Dim sDocumento As String = ""
        sDocumento = Me.txtCNPJCPF.Text

        'Remove a mensagem de erro
        prValidacao.RemoveError(Me.txtCNPJCPF)

        If Me.txtCNPJCPF.Text.Length = 11 Then
            If Not NorteNix.Util.FisJur.ValidaCPF(Me.txtCNPJCPF.Text) Then
                Me.prValidacao.SetError(Me.txtCNPJCPF, "Campo 'CPF' deve ser válido.")
                Me.txtCNPJCPF.Focus()
            Else
                Me.txtCNPJCPF.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            End If
        ElseIf Me.txtCNPJCPF.Text.Length = 14 Then
            If Not NorteNix.Util.FisJur.ValidaCNPJ(Me.txtCNPJCPF.Text) Then
                Me.prValidacao.SetError(Me.txtCNPJCPF, "Campo 'CNPJ' deve ser válido.")
                Me.txtCNPJCPF.Focus()
            Else
                Me.txtCNPJCPF.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
        Else
            If Me.txtCNPJCPF.Text.Length > 0 Then
                Me.prValidacao.SetError(Me.txtCNPJCPF, "Campo 'CNPJ\CPF' deve ser válido.")
                Me.txtCNPJCPF.Focus()
            End If
        End If
        ' The text read at the start is written back after Tipo may have been changed, so the
        ' field keeps what was typed.
        Me.txtCNPJCPF.Text = sDocumento
    End Sub

#End Region

#Region "Eventos"

    ''' <summary>
    ''' Raised by the editor after a save; reloads the list from the first page with the current
    ''' filters.
    ''' </summary>
    Private Sub FrmEstoqueEntrada_estoqueAtualizado() Handles mFrmEstoqueEntrada.estoqueEntradaAtualizado
    Try
        Me.dtgEstoqueEntrada.ListClear()
        Localizar(False)

    Catch ex As Exception
        NorteNix.Util.FunGen.TrataErro(ex)
    End Try
    End Sub

    Private Sub CdvVeiculo_TrocaTipoVeiculo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
  CdvVeiculo.TrocaTipoVeiculo

        ' A chosen vehicle type fills the component combo with active components of that type and
        ' unlocks it; otherwise the combo is locked and cleared, so no stale component filter
        ' reaches Localizar.
        If CdvVeiculo.Cod_TipoVeiculo > 0 Then
            Dim tipoVeiculoED As New CdvComponenteSoapWS.tipoVeiculoED

            tipoVeiculoED.codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo
            tipoVeiculoED.codTipoVeiculoSpecified = True

            SELTETOR.CCdvGen.montaComboComponente(Me.cbComponente, tipoVeiculoED, True, SELTETOR.tpSituacao.tpAtivo, True, False)
            Me.cbComponente.ReadOnly = False
        Else
            Me.cbComponente.ReadOnly = True
            Me.cbComponente.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Shows the invoice control's full height and its group box height in two message boxes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Altura CDV=" & CdvNotaFiscalCompra.Height)
        MsgBox("Altura GB=" & CdvNotaFiscalCompra.AlturaGb)
    End Sub


    Private Sub CdvNotaFiscalCompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CdvNotaFiscalCompra.Load

    End Sub

#End Region

End Class
