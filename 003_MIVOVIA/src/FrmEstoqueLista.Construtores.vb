' Code for a stock list form that searches stock items through the estoque web service and shows
' them in dtgEstoque. The parameterless constructor builds the shared state: the service client,
' paging and sort settings, filter combos and per-menu permissions. The other two constructors run
' it first and then adjust it. One is a selection dialog that prefills filters from a search
' object and returns mListaEstoques through a ByRef list. The other prefills invoice, supplier and
' plate filters and starts a search at once. Helper functions load full records for chosen grid
' rows and check whether items may go on an invoice, collecting reasons in a StringBuilder.
Imports NorteNix.Util.FunGen
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Listas
Imports NorteNix.Relatorios
Imports NorteNix.Report
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Controls

Imports SELTETOR
Imports SELTETOR.CCdvGen

Partial Public Class FrmEstoqueLista
    Inherits System.Windows.Forms.Form

#Region "Declarações"
    ''' <summary>
    ''' WithEvents lets this class handle events raised by the child forms it assigns to these
    ''' fields.
    ''' </summary>
    Private WithEvents mFrmEstoqueBaixa As FrmEstoqueBaixa
    Private WithEvents mFrmNotafiscalSaida As FrmNotaFiscalSaida
    Private WithEvents mFrmEstoque As FrmEstoque
    Private WithEvents mFrmConfirmaDesmonte As FrmConfirmaDesmonte
    Private WithEvents mFrmEstoqueMontagem As FrmEstoqueMontagem
    Private WithEvents mFrmEstoqueDesmonte As FrmEstoqueDesmonte
    Private WithEvents mFrmConfirmaAvaliacao As FrmConfirmaAvaliacao
    Private mNotaFiscalFixada As New CdvNotaFiscalSoapWS.notaFiscalED
    'resgate de listas
    Private mEstoquePesqED As New CdvEstoqueSoapWS.estoquePesqED

    ''' <summary>
    ''' Set only by the dialog constructor, from the search object it receives. Each stays at 0
    ''' unless its branch there runs.
    ''' </summary>
    Private m_nroIntEstoqueDesmonte As Integer = 0
    Private m_nroIntEstoqueMontagem As Integer = 0
    Private m_codVeiculo As Integer = 0
    Private m_bAcoplado As Boolean = False

#End Region

#Region "Construtores"
    ''' <summary>
    ''' Construtor da tela de lista de estoque. - Chama construtor sem parametros.
    ''' </summary>    
    Sub New()

        ' Any exception during setup goes to TrataErro, and the form keeps whatever was configured
        ' before the failing step.
        Try
            ' Chamada necessária para o designer.
            InitializeComponent()
            dtgEstoque.AutoScroll = True
            'inicializa RNs
            mEstoqueRN = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))

            'Definição da propriedade da dtgEstoque.
            mPropLista = New CdvEstoqueSoapWS.propLista
            ' Paging starts at row 0 with 50 rows per page, sorted ascending by nroSequencialCdv.
            ' The sort is a single-element array of ordem.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            Dim ordTmp As New CdvEstoqueSoapWS.ordem
            ordTmp.propriedade = "nroSequencialCdv"
            ordTmp.asc = True
            mPropLista.ordem = New CdvEstoqueSoapWS.ordem() {ordTmp}

            ' Runs before the combos are filled, so the panel layout and the credenciado or patio
            ' combo are in place first.
            validaFiltroCredenciado()

            Me.txtEstoqueComponente.Visible = True
            Me.cbEstoqueComponente.Visible = False

            CCdvGen.montaComboSimNao(cbNFVBaixado, True)
            CCdvGen.montaComboSituacaoPeca(cbEstoqueSituacao, True)
            CCdvGen.montaComboSimNao(cbAcoplado, True)
            CCdvGen.montaComboSimNao(cbValidadoRT, True)
            CCdvGen.montaComboSituacaoEtiqueta(cbSituacaoEtiqueta)
            CCdvGen.montaComboSimNao(cbNFVReservado, True)
            chkDesmontado.Checked = False
            chkControlado.Checked = False
            cbSituacaoEtiqueta.SelectedIndex = 0
            CCdvGen.montaComboSimNao(cbInaptas, True)
            CCdvGen.montaComboSimNao(cbRecond, True)
            CdvVeiculo.Inicializar()
            CdvVeiculo.Modelo_TextoLivre = True
            CdvNotaFiscalCompra.Inicializar()
            CdvNotaFiscalCompra.ExibeObservacao = False
            CdvNotaFiscalCompra.ExibeTipo = True
            CdvNotaFiscalCompra.NomeTela = "Nota Fiscal Entrada"
            CdvFornecedor.Inicializar(False)
            CdvFornecedor.HabilitarTextoLivre(True)
            'Permissões para o botões da lista.
            Me.dtgEstoque.getItemMenu("mnuPRLObjDetalhes").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "CONSULTAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjEditar").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjObs").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR"))
            ' Users logged in as CDV never see the delete and reactivate items. Other users get
            ' them governed by the INATIVAR and REATIVAR permissions.
            If Not CCdvGen.CDVLogado Then
                Me.dtgEstoque.getItemMenu("mnuPRLObjExcluir").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "INATIVAR"))
                Me.dtgEstoque.getItemMenu("mnuPRLObjAtivar").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "REATIVAR"))
            Else
                Me.dtgEstoque.getItemMenu("mnuPRLObjExcluir").Visible = False
                Me.dtgEstoque.getItemMenu("mnuPRLObjAtivar").Visible = False
            End If
            'Valida se o integrado não tiver permissão de Baixar Estoque no CDV
            Dim mPessoa As CdvPessoaSoapWS.pessoaED = CCdvGen.buscaPessoaCDVLogada(FunServ.getMTM.Cliente)
            ' An integrated person (tpIntegrado "S") gets no Baixar item. If the lookup returns
            ' Nothing, the item falls back to the BAIXAR permission.
            If mPessoa IsNot Nothing AndAlso mPessoa.tpIntegrado = "S" Then
                Me.dtgEstoque.getItemMenu("mnuPRLObjBaixar").Visible = False
            Else
                Me.dtgEstoque.getItemMenu("mnuPRLObjBaixar").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "BAIXAR"))
            End If

            Me.dtgEstoque.getItemMenu("mnuPRLObjDesmonte").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "DESMONTAR"))
            Me.dtgEstoque.getItemMenu("mnuPRLObjMontagem").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "MONTAR"))
            mPermissaoIdentificar = CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "GERARIDENTIFICACAO")
            mPermissaoIdentificarAcoplada = CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "GERARIDENTIFICACAOAC")

            'se ausência de permissão para identificação de não acoplada então habilita para iddentificação de acoplada (isto é, a permissão correta)
            If Not mPermissaoIdentificar.Autorizado Then mPermissaoIdentificar = mPermissaoIdentificarAcoplada

            Me.dtgEstoque.getItemMenu("mnuPRLObjIdentificacao").SetaPermissao(mPermissaoIdentificar)
            Me.dtgEstoque.getItemMenu("mnuPRLObjRecond").SetaPermissao(CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "RECONDICIONAR"))
            mPermissaoRecondicionar = CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "RECONDICIONAR")


            ' These default selections are applied after the combos are filled above. Setting them
            ' earlier would index an empty list.
            cbNFVBaixado.SelectedIndex = 2
            cbInaptas.SelectedIndex = 0
            cbRecond.SelectedIndex = 0
            cbEstoqueSequencial.Focus()

            'seta Frm -xs ao inicializar
            DimensionarPaineis(False, False)

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Construtor da tela modo Dialogo para montagem/desmonte
    ''' </summary>
    ''' <param name="estoquePesqED"></param>
    ''' <param name="listaEstoqueEDs"></param>
    Sub New(ByVal estoquePesqED As CdvEstoqueSoapWS.estoquePesqED,
            ByRef listaEstoqueEDs As List(Of CdvEstoqueSoapWS.estoqueED))

        ' Chamada necessária para o designer.
        Me.New()
        ' Overrides the AutoScroll = True set by the chained constructor. It sits outside the Try,
        ' so a failure here propagates to the caller.
        dtgEstoque.AutoScroll = False
        Try
            ' Dialog mode hides every editing and action item. Detail viewing and reconditioning
            ' are not hidden here.
            dtgEstoque.Dialogo = True
            Me.Text = "Selecionar Estoque"
            Me.dtgEstoque.getItemMenu("mnuPRLObjEditar").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjExcluir").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjBaixar").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjDesmonte").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjMontagem").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjIdentificacao").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjAtivar").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjObs").Visible = False
            Me.dtgEstoque.getItemMenu("mnuPRLObjNaoAceita").Visible = False

            ' The origin stock item takes precedence over the component. If estoqueOrigem has
            ' nroIntEstoque > 0, the component branch is skipped, so at most one of these modes is
            ' set.
            If estoquePesqED.estoqueOrigem IsNot Nothing AndAlso estoquePesqED.estoqueOrigem.nroIntEstoque > 0 Then     ' resgate de montagem
                m_nroIntEstoqueDesmonte = estoquePesqED.estoqueOrigem.nroIntEstoque
            ElseIf estoquePesqED.componenteED IsNot Nothing Then 'resgate de desmonte
                m_nroIntEstoqueMontagem = estoquePesqED.componenteED.nroIntComponente
                m_codVeiculo = estoquePesqED.componenteED.tipoVeiculoED.codTipoVeiculo
            End If

            ' This block reads the field mEstoquePesqED, taken from the estoquePesqED parameter. It only
            ' fills the filters when that field names a stock item (nroIntEstoque > 0).
            mEstoquePesqED = estoquePesqED
            If mEstoquePesqED IsNot Nothing AndAlso mEstoquePesqED.nroIntEstoque > 0 Then
                'Acoplado.
                cbAcoplado.Text = BuscaDescricaoSimNao(mEstoquePesqED.indAcoplado)
                'Desmontado
                If mEstoquePesqED.indDesmontado IsNot Nothing Then
                    ' The comparison is case-sensitive: "S" checks the box, while "s" or any other
                    ' text leaves it unchecked.
                    chkDesmontado.Checked = IIf(mEstoquePesqED.indDesmontado.Equals("S"), True, False)
                Else
                    chkDesmontado.Checked = False
                End If
                'Situação.
                If mEstoquePesqED.tpSituacao = "A" Then
                    Me.rbAtivos.Checked = True
                ElseIf mEstoquePesqED.tpSituacao = "I" Then
                    Me.rbInativos.Checked = True
                Else
                    Me.rbTodos.Checked = True
                End If
                'Nota Fiscal de baixa
                If mEstoquePesqED.notaFiscalSaidaED Is Nothing Then
                    ' Picks the entry whose text is exactly "Não". If no entry matches,
                    ' FindStringExact returns -1 and the combo is left with no selection.
                    Me.cbNFVBaixado.SelectedIndex = Me.cbNFVBaixado.FindStringExact("Não")
                Else
                    cbNFVBaixado.SelectedIndex = 0
                    Me.txtNumeroNfeVenda.Text = mEstoquePesqED.notaFiscalSaidaED.nroNumero.ToString
                    Me.txtSerieNfeVenda.Text = mEstoquePesqED.notaFiscalSaidaED.nroSerie
                End If
                ' Brand and model are filled only when both modeloED and marcaED exist. A model
                ' without a brand is not applied.
                If mEstoquePesqED.modeloED IsNot Nothing Then
                    If mEstoquePesqED.modeloED.marcaED IsNot Nothing Then
                        Me.CdvVeiculo.Cod_Marca = mEstoquePesqED.modeloED.marcaED.nroIntMarca
                        Me.CdvVeiculo.Nro_Int_Modelo = mEstoquePesqED.modeloED.nroIntModelo
                    End If
                End If
                If mEstoquePesqED.modeloAno IsNot Nothing Then
                    Me.CdvVeiculo.Ano_Modelo = mEstoquePesqED.modeloAno.ano
                End If
            End If

            ' The assignment runs only after ShowForm returns. The caller's variable is therefore
            ' replaced with whatever mListaEstoques holds at that moment.
            ShowForm(Me, True)
            listaEstoqueEDs = mListaEstoques
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Construtor da tela nota fiscal de entrada
    ''' </summary>
    ''' <param name="notaFiscalED"></param>
    ''' <param name="placaVeiculo"></param>
    Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED,
            Optional placaVeiculo As String = "")
        Me.New()

        Try
            ' When notaFiscalED is Nothing, the form stays as the parameterless constructor left
            ' it, and no search runs.
            If notaFiscalED IsNot Nothing Then
                ' Or evaluates all three comparisons. A Nothing tpOperacao raises an exception
                ' that reaches TrataErro and skips the rest of the prefill.
                If notaFiscalED.tpOperacao.Equals(EnumDescription(tpNotaFiscalOperacao.NotaFiscalRetornoDeConserto)) Or notaFiscalED.tpOperacao.Equals(EnumDescription(tpNotaFiscalOperacao.NotaFiscalRetornoDeConsignado)) Or notaFiscalED.tpOperacao.Equals(EnumDescription(tpNotaFiscalOperacao.NotaFiscalRetornoDeGarantia)) Then
                    CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.Recebimento)
                End If
                Me.CdvNotaFiscalCompra.Numero = notaFiscalED.nroNumero.ToString
                Me.CdvNotaFiscalCompra.Serie = notaFiscalED.nroSerie
                ' The document's length chooses its type. A 14-character number gives CNPJ, while
                ' an 11-character one (anything up to 11) gives CPF.
                Me.CdvFornecedor.Tipo_Documento = CInt(IIf(notaFiscalED.nroCnpjcpf.Length > 11, prCPFCNPJ.TipoDocumento.CNPJ, prCPFCNPJ.TipoDocumento.CPF))
                Me.CdvFornecedor.Numero_Documento = notaFiscalED.nroCnpjcpf
                If String.IsNullOrEmpty(placaVeiculo) = False Then
                    Me.CdvVeiculo.Txt_Placa = placaVeiculo
                End If
                If Not CCdvGen.CDVLogado Then
                    Me.cbCredenciado.Text = notaFiscalED.codCredenciado
                End If
                'Carrega a lista.
                dtgEstoque_BotaoLocalizarEnvia(Me, Nothing)
                Me.cbEstoqueSequencial.Focus()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Each index selects a row's estoqueVO in the grid. The function then makes one consulta call
    ''' per row to load the full estoqueED, preserving index order. nroIntEstoqueSpecified must be
    ''' True so the key is sent in the SOAP request. An empty index list yields an empty list. Any
    ''' failure yields Nothing, and partial results are discarded.
    ''' </summary>
    Private Function ObtemListEstoqueEDPorIndice(ByVal listaIndicie As List(Of Integer)) As List(Of CdvEstoqueSoapWS.estoqueED)
        Try
            Dim mListaEstoqueEDs As New List(Of CdvEstoqueSoapWS.estoqueED)
            For i As Integer = 0 To listaIndicie.Count - 1
                Dim mEstoqueVO As CdvEstoqueSoapWS.estoqueVO = dtgEstoque.ItemED(listaIndicie(i))
                Dim mEstoqueED As CdvEstoqueSoapWS.estoqueED = mEstoqueRN.consulta(New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoque = mEstoqueVO.nroIntEstoque, .nroIntEstoqueSpecified = True})
                mListaEstoqueEDs.Add(mEstoqueED)
            Next
            Return mListaEstoqueEDs
        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs all three checks without stopping early, so one item can add several lines. A reserved,
    ''' inactive item adds two. The result is False if any check fails. On an exception the function
    ''' ends without Return and so yields False.
    ''' </summary>
    Private Function ValidaItemParaNF(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED, ByRef mensagem As System.Text.StringBuilder) As Boolean
        Try
            ' Creates its own service client, which shadows the form's mEstoqueRN within this
            ' function.
            Dim mEstoqueRN As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
            Dim mItemValido As Boolean = True

            'Componente reservado.
            If mEstoqueRN.contaEstoqueReserva(New CdvEstoqueSoapWS.estoqueReservaPesqED With {.nroIntEstoque = estoqueED.nroIntEstoque, .tpSituacao = "A"}) > 0 Then
                mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente reservado.")
                mItemValido = False
            End If
            'Componente já foi dado baixa.
            If estoqueED.notaFiscalSaidaED IsNot Nothing AndAlso estoqueED.notaFiscalSaidaED.nroIntNotaFiscal > 0 Then
                mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente já foi dado baixa.")
                mItemValido = False
            End If
            'Verificando o status do Componente. Se for diferente de Ativo, não é válido.
            If estoqueED.tpSituacao <> "A" Then
                mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente não ativo.")
                mItemValido = False
            End If
            Return mItemValido
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Validates every item rather than stopping at the first failure, so mensagem gathers problems
    ''' for the whole list. An empty list returns True. An exception yields False.
    ''' </summary>
    Private Function ValidaItensParaNF(ByVal listaEstoqueEDs As List(Of CdvEstoqueSoapWS.estoqueED), ByRef mensagem As System.Text.StringBuilder) As Boolean
        Try
            Dim mItemValido As Boolean = True
            For Each estoqueED As CdvEstoqueSoapWS.estoqueED In listaEstoqueEDs
                If Not ValidaItemParaNF(estoqueED, mensagem) Then
                    mItemValido = False
                End If
            Next
            Return mItemValido
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Exibir o filtro de credenciado somente se o usuário NÃO for da CDV
    ''' </summary>
    Private Sub validaFiltroCredenciado()
        ' For CDV users, the filter panel moves up to where the credenciado panel was, and that
        ' panel is hidden. The grid's criteria bar height is then set to the filter panel's new
        ' bottom edge. The credenciado column is hidden, and the patio combo is filled for the
        ' logged client. Other users get the credenciado combo filled with active entries only.
        Try
            If CCdvGen.CDVLogado Then

                'coloca painel de filtro mais próximo ao topo
                Me.pnFiltros.Top = Me.pnCredenciado.Top
                Me.pnCredenciado.Visible = False
                Me.dtgEstoque.BarraCriteriosAltura = Me.pnFiltros.Height + Me.pnFiltros.Top
                Me.dtgEstoque.Colunas("colCredenciado").Visible = False

                CCdvGen.montaComboPatios(Me.cbPatio, FunServ.getMTM.Cliente)
            Else
                CCdvGen.montaComboCredenciado(Me.cbCredenciado, False, tpSituacao.Ativo)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
