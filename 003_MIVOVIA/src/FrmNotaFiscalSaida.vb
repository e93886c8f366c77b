' Builds and saves an outgoing invoice that writes off stock items: header fields, a customer, and
' a grid of stock items bound through mBindingSource. Items enter in three ways: by search
' (Adicionar), by typing a code into the blank row (CellEnter, CellEndEdit,
' dtgNotaFiscal_RowValidating), or by loading an existing note (ListaItens). Each path keeps
' mListaEstoque in step with the grid and writes per-row failures into the code cell's ErrorText.
' Salvar reads those errors back through Valida and asks for confirmation when coupling changes
' were found. It then sends mListaEstoque to baixarEstoque and raises notaFiscalSaidaAtualizado.
Imports SELTETOR.CdvEstoqueSoapWS
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports SELTETOR
Imports System.Text

''' <summary>
''' The screen mode in mTpTela drives most of the behaviour: Inclui starts an empty note, Altera
''' edits one and Replica only shows it. A note that already carries an NFe access key is locked in
''' any mode through DesabilitaBotoes(False).
''' </summary>
Public Class FrmNotaFiscalSaida

    '===== EVENTOS EXPOSTOS =====

    Public Event notaFiscalSaidaAtualizado()

    '===== INTERFACE COM O USUÀRIO =====

    Private mEstoqueRN As EstoqueSoapClient = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
    ''' <summary>
    ''' Second client of the same stock service, used here only for contaEstoqueReserva in
    ''' ValidaItem; every other stock call goes through mEstoqueRN.
    ''' </summary>
    Private mEstoqueReservaRN As EstoqueSoapClient = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
    ''' <summary>
    ''' The grid's row order is the order of this source's List. ValidaItens,
    ''' GeraListaEstoqueSelecionados and the row-validating code all depend on that when they index
    ''' rows by list position.
    ''' </summary>
    Private mBindingSource As BindingSource = New BindingSource
    ''' <summary>
    ''' Note header in the note service's type. The empty and list constructors start it fresh, so a
    ''' new note's nroIntNotaFiscal stays 0, which ValidaItem uses to tell a new note from an edited
    ''' one.
    ''' </summary>
    Private mNotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' The same header in the stock service's own note type. populaNotaFiscalEstoqueED fills it
    ''' field by field just before baixarEstoque, and GeraArrayEstoqueEDs hands it to each item
    ''' copy.
    ''' </summary>
    Private mNotaFiscalEstoqueED As notaFiscalED = New notaFiscalED
    ''' <summary>
    ''' Items handed in by the list constructor; MontaTela adds them to the grid only in Inclui
    ''' mode.
    ''' </summary>
    Private mListaEstoqueED As List(Of estoqueED)
    ''' <summary>
    ''' Read by MontaTela, Salvar and the Activated handler to choose what the form shows and
    ''' allows.
    ''' </summary>
    Private mTpTela As tpAcaoTela
    'Validação de desmonte e reunião
    Private mlistaDesmonteEstoqueED As Dictionary(Of Integer, String) = New Dictionary(Of Integer, String)
    'Permissao para acessar valor da NFe
    Private mPermValorNota As Permissoes.Permissao

    ''' <summary>
    ''' Inclui mode with an empty note; both fields are set before MontaTela because it reads them.
    ''' </summary>
    Public Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()
        mTpTela = tpAcaoTela.Inclui

        mNotaFiscalED = New CdvNotaFiscalSoapWS.notaFiscalED
        'Monta Tela
        MontaTela()

    End Sub

    ''' <summary>
    ''' Opens an existing note in the given mode; ListaItens later loads its items by the note's
    ''' credenciado and internal id. An exception goes to FunGen.TrataErro and leaves the form built
    ''' only as far as it got.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED, ByVal tpTela As tpAcaoTela)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        Try

            FunGen.ClonarObjeto(mNotaFiscalED, notaFiscalED)
            mTpTela = tpTela

            'Monta tela
            MontaTela()

        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try


    End Sub

    ''' <summary>
    ''' Starts a new note pre-filled with the given items, which MontaTela passes to Adicionar when
    ''' the mode is Inclui.
    ''' </summary>
    Public Sub New(ByVal ListaEstoqueED As List(Of estoqueED), ByVal tpTela As tpAcaoTela)

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        Try

            mNotaFiscalED = New CdvNotaFiscalSoapWS.notaFiscalED
            ' The caller's list object itself is kept, and Adicionar later adds those same item
            ' objects to the grid and to mListaEstoque.
            mListaEstoqueED = ListaEstoqueED
            mTpTela = tpTela
            'Monta tela
            MontaTela()

        Catch Ex As Exception
            FunGen.TrataErro(Ex)
        End Try

    End Sub
    'Declaração da lista de itens principal
    Dim txtMensagemBaixa As String = Nothing
    ''' <summary>
    ''' This field and the one above are filled by ValidaItem from a matching preparaDesmonte entry;
    ''' being form fields, they keep the last values found across items and calls.
    ''' </summary>
    Dim txtMensagemReduzida As String = Nothing

    ''' <summary>
    ''' Working list of the note's items sent to preparaDesmonte and baixarEstoque. Adicionar,
    ''' ListaItens, RowValidating, removal, btnLimpar and ConfereErrosNaLista keep it matched with
    ''' the grid.
    ''' </summary>
    Dim mListaEstoque As List(Of estoqueED) = New List(Of estoqueED)
    ''' <summary>
    ''' Last result of preparaDesmonte, refreshed by ValidaItens and RowValidating and read by
    ''' CellFormatting for the Mensagem tooltips.
    ''' </summary>
    Dim mListaPreparaDesmonte As estoqueED()
    ''' <summary>
    ''' Items returned by baixarEstoque, shown in FrmEstoqueEtiqueta when there are any.
    ''' </summary>
    Dim mListaEstoqueEtiqueta As estoqueVO()
    ''' <summary>
    ''' Set by ValidaItem when an item's coupling will change; ConfirmaVenda asks the user before
    ''' saving only when it is set.
    ''' </summary>
    Dim bContemDesmonte As Boolean

    ''' <summary>
    ''' Returns True only when the item list is non-empty, every grid row passes ValidaItens, and no
    ''' field error was set. An exception goes to TrataErro and the function then returns its
    ''' default, False.
    ''' </summary>
    Private Function Valida() As Boolean

        Try

            ' Clears earlier field errors so the count at the end reflects this run only; per-row
            ' grid errors live separately in each cell's ErrorText.
            prValidacao.Clear()

            'Validar campos
            If txtNotaNumero.Text.Trim = String.Empty Then prValidacao.SetError(txtNotaNumero, "Campo 'Número' é obrigatório.")
            If txtNotaSerie.Text.Trim = String.Empty Then prValidacao.SetError(txtNotaSerie, "Campo 'Série' é obrigatório.")
            If String.IsNullOrEmpty(cbTipoOperacao.Text.Trim) Then prValidacao.SetError(cbTipoOperacao, "Campo 'Tipo Operação' é obrigatório.")

            ' Only the first failing date rule shows: blank, then mask text that isn't a date,
            ' then a date after Today. For example tomorrow fails and today passes.
            If txtNotaDataEmissao.Text.Trim = String.Empty Then
                prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' é obrigatório.")
            ElseIf Not IsDate(txtNotaDataEmissao.TextMask) Then
                prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' deve ser válido.")
            ElseIf CDate(txtNotaDataEmissao.TextMask) > Today Then
                prValidacao.SetError(txtNotaDataEmissao, "Campo 'Data Emissão' deve ser menor ou igual à data atual.")
            End If

            ' Document and name are optional but go together: filling either makes the other
            ' required, and a filled document must also pass the control's IsValid.
            If Not Me.txtClienteCPFCNPJ.Text.Trim = String.Empty Then
                If Not Me.txtClienteCPFCNPJ.IsValid Then
                    prValidacao.SetError(Me.txtClienteCPFCNPJ, "Campo 'CPF/CNPJ' é inválido.")
                End If

                If Me.txtClienteNome.Text.Trim = String.Empty Then
                    prValidacao.SetError(Me.txtClienteNome, "O campo 'Nome/Razão Social' deve ser informado.")
                End If
            End If

            If Not Me.txtClienteNome.Text.Trim = String.Empty Then
                ' Length counts the untrimmed text, so a name needs at least four characters;
                ' 'Ana' with 3 fails.
                If Not Me.txtClienteNome.Text.Length > 3 Then
                    prValidacao.SetError(Me.txtClienteNome, "O campo 'Nome/Razão Social' deve ser informado com mais de três caracteres.")
                End If

                If Me.txtClienteCPFCNPJ.Text.Trim = String.Empty Then
                    prValidacao.SetError(Me.txtClienteNome, "O campo 'CPF/CNPJ' deve ser informado.")
                End If
            End If

            'Valida Lista
            If mBindingSource.List.Count <= 0 Then
                ' An empty list stops here, before the item checks run and before any field error
                ' decides the result.
                CCdvGen.Aviso("Deve haver pelo menos um item de estoque adicionado na Lista Estoque!", "Nota de Saída", MsgBoxStyle.OkOnly)
                Return False
            End If

            Dim mMensagem = New StringBuilder()


            ' Re-runs the item checks over every row. Any row already holding ErrorText, including
            ' a duplicate marked earlier, makes this fail.
            If Not ValidaItens(mMensagem) Then
                CCdvGen.Aviso("Existem pendências a serem corrigidas.", "Validação de Itens", MsgBoxStyle.OkOnly)
                Return False
            End If

            ' Field errors decide the result only once the list is non-empty and every item has
            ' passed.
            Return prValidacao.Count() = 0

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Function

    ''' <summary>
    ''' Re-checks each grid item whose code cell shows no error and writes any failure into that
    ''' cell. Rows that already carry an error count as failures and are left untouched, so
    ''' duplicate errors from ValidaDuplicidadeItens survive. mensagem is replaced for each item, so
    ''' on return it holds only the last checked item's text.
    ''' </summary>
    Private Function ValidaItens(ByRef mensagem As StringBuilder, Optional ByVal bParaInsercao As Boolean = False) As Boolean
        Try
            Dim ok As Boolean = True
            For Each estoqueED As Object In mBindingSource.List
                If String.IsNullOrEmpty(Me.dtgNotaFiscal.Rows(mBindingSource.IndexOf(estoqueED)).Cells(1).ErrorText) Then
                    mensagem = New StringBuilder()
                    ' preparaDesmonte is asked again for the whole mListaEstoque on each row, and
                    ' the result also becomes the tooltip source for the Mensagem column.
                    mListaPreparaDesmonte = mEstoqueRN.preparaDesmonte(mListaEstoque.ToArray)

                    If Not ValidaItem(mListaPreparaDesmonte, estoqueED, mensagem, bParaInsercao) Then
                        Me.dtgNotaFiscal.Rows(mBindingSource.IndexOf(estoqueED)).Cells(1).ErrorText = mensagem.ToString()
                        ok = False
                    Else
                        Me.dtgNotaFiscal.Rows(mBindingSource.IndexOf(estoqueED)).Cells(1).ErrorText = String.Empty
                    End If
                Else
                    ' The existing error text is kept as it is; only the overall result turns
                    ' False.
                    ok = False
                End If
            Next

            ' True only if every row passed; an exception goes to TrataErro and the function
            ' returns its default, False.
            Return ok

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    'Separação de Validações de Crítica: Desmonte, Derivado, Bloqueio de Venda Indireta e Estoque - Passo 1
    Private Function ValidaItem(ByVal mListaPreparaDesmonte As estoqueED(), ByVal estoqueED As estoqueED, ByRef mensagem As StringBuilder, ByVal bParaInsercao As Boolean) As Boolean
        ' Appends one line per failed rule to mensagem and keeps checking, so a row can show
        ' several reasons. Any exception makes the item fail, with only what was appended so far.
        Try
            Dim ok As Boolean = True


            ' A non-positive internal id means the typed code never resolved to a stored item, so
            ' none of the other checks run.
            If estoqueED.nroIntEstoque <= 0 Then
                mensagem.AppendLine("Item não existe.")
                ok = False
            Else
                'Valida status do estoque
                If estoqueED.tpSituacao IsNot Nothing Then
                    ' A null situation skips this check; only the Ativo description passes.
                    If estoqueED.tpSituacao <> CCdvGen.EnumDescription(tpSituacao.Ativo) Then
                        mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente não ativo.")
                        ok = False
                    End If
                End If

                'Valida reservas
                If mEstoqueReservaRN.contaEstoqueReserva(New estoqueReservaPesqED With {.nroIntEstoque = estoqueED.nroIntEstoque, .tpSituacao = "A"}) > 0 Then
                    ' A count above zero of active ('A') reservations on this stock id blocks the
                    ' item.
                    mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente reservado.")
                    ok = False
                End If

                'Lógica causa pelo Desmonte, Venda Indireta e Reunião
                If (estoqueED.indAcoplado IsNot Nothing AndAlso estoqueED.indAcoplado <> CCdvGen.EnumDescription(tpIndAcoplada.NaoAcoplado)) And ok Then
                    ' Reached for coupled items (anything but NaoAcoplado) that passed so far. An
                    ' id already in mlistaDesmonteEstoqueED is skipped, so each stock id is
                    ' flagged once; the lookup happens only when bParaInsercao is set and a
                    ' preparaDesmonte result exists.
                    If Not mlistaDesmonteEstoqueED.ContainsKey(estoqueED.nroIntEstoque) Then
                        If mListaPreparaDesmonte IsNot Nothing And bParaInsercao Then
                            For Each Desmonte As estoqueED In mListaPreparaDesmonte
                                If Desmonte.nroIntEstoque = estoqueED.nroIntEstoque Then
                                    ' With several entries for the same id, the last one read
                                    ' wins.
                                    txtMensagemBaixa = Desmonte.txtMensagemBaixa
                                    txtMensagemReduzida = Desmonte.txtMensagemBaixaReduzida
                                End If
                            Next

                            ' Both baixa messages present mark the item as one whose coupling will
                            ' change. Only the dictionary key matters, its value being Nothing,
                            ' and bContemDesmonte makes ConfirmaVenda ask before saving.
                            If txtMensagemBaixa IsNot Nothing And txtMensagemReduzida IsNot Nothing Then
                                mlistaDesmonteEstoqueED.Add(estoqueED.nroIntEstoque, Nothing)
                                bContemDesmonte = True
                            End If
                        End If
                    End If
                End If

                'valida desmonte
                If estoqueED.indDesmontado IsNot Nothing Then
                    ' A Desmontado item can't be written off.
                    If estoqueED.indDesmontado = CCdvGen.EnumDescription(tpIndDesmontada.Desmontado) Then
                        mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente desmontado.")
                        ok = False
                    End If
                End If

                'valida nota fiscal de saída
                If estoqueED.notaFiscalSaidaED IsNot Nothing Then
                    ' An item already tied to an outgoing note passes only when that note is the
                    ' one being edited; on a new note, whose id is 0, any earlier note blocks it.
                    ' Example: an item on note 7 passes while editing note 7, but fails while
                    ' editing note 9 or creating a note.
                    If estoqueED.notaFiscalSaidaED.nroIntNotaFiscal > 0 Then
                        If mNotaFiscalED.nroIntNotaFiscal > 0 Then
                            If estoqueED.notaFiscalSaidaED.nroIntNotaFiscal <> mNotaFiscalED.nroIntNotaFiscal Then
                                mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente já foi dado baixa.")
                                ok = False
                            End If
                        Else
                            mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv.ToString & ": Componente já foi dado baixa.")
                            ok = False
                        End If
                    End If
                End If
            End If

            Return ok


        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Compares one item with every other grid position (posicao excludes itself) and appends a
    ''' line per clash. The cases are tried in order: same code; the other row is a Derivado of this
    ''' item; this item is a Derivado of the other; this item is a Derivado of a Derivado of the
    ''' other. Only the first matching case is reported per other row. Example: rows 50 and 100,
    ''' where 100 is a Derivado with origin 50, give row 50 the ORIGINÁRIO line and row 100 the
    ''' DERIVADO line.
    ''' </summary>
    Private Function ValidaDuplicidadeItem(ByVal estoqueED As estoqueED, ByVal posicao As Integer, ByRef mensagem As StringBuilder) As Boolean
        Try
            Dim ok As Boolean = True
            For i As Integer = 0 To mBindingSource.Count - 1
                If i <> posicao Then
                    ' The list entries are expected to be estoqueED; anything else makes CType
                    ' throw and the item fail through the Catch.
                    Dim outroEstoqueED As estoqueED = CType(mBindingSource.List(i), estoqueED)

                    'validação de estoque em duplicidade e criação das mensagens na tela
                    If estoqueED.nroSequencialCdv = outroEstoqueED.nroSequencialCdv Then
                        ok = False
                        mensagem.AppendLine("Item " & estoqueED.nroSequencialCdv & " em duplicidade na nota.")
                    ElseIf outroEstoqueED.estoqueOrigem IsNot Nothing AndAlso _
                                (estoqueED.nroSequencialCdv = outroEstoqueED.estoqueOrigem.nroSequencialCdv AndAlso _
                                outroEstoqueED.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Derivado)) Then
                        ok = False
                        mensagem.AppendLine("Este item é ORIGINÁRIO do item " & outroEstoqueED.nroSequencialCdv & " e gera duplicidade na nota.")
                    ElseIf estoqueED.estoqueOrigem IsNot Nothing AndAlso _
                                (estoqueED.estoqueOrigem.nroSequencialCdv = outroEstoqueED.nroSequencialCdv AndAlso _
                                estoqueED.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Derivado)) Then
                        ok = False
                        mensagem.AppendLine("Este item é DERIVADO do item " & outroEstoqueED.nroSequencialCdv & " e gera duplicidade na nota.")
                    ElseIf estoqueED.estoqueOrigem IsNot Nothing AndAlso estoqueED.estoqueOrigem.estoqueOrigem IsNot Nothing AndAlso _
                                (estoqueED.estoqueOrigem.estoqueOrigem.nroSequencialCdv = outroEstoqueED.nroSequencialCdv AndAlso _
                                estoqueED.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Derivado) AndAlso _
                                estoqueED.estoqueOrigem.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Derivado)) Then
                        ' Reached only when both this item and its origin are Derivados and the
                        ' grand-origin is the other row; deeper chains are not followed.
                        ok = False
                        mensagem.AppendLine("Este item é DERIVADO do item " & outroEstoqueED.nroSequencialCdv & " e gera duplicidade na nota.")
                    End If
                End If
            Next

            Return ok

        Catch
            ' Any exception counts as a clash, with no message appended.
            Return False
        End Try
    End Function
    'Valida Duplicidades Iniciais
    Private Sub ValidaDuplicidadeItens()
        ' Rewrites every code cell's ErrorText from the duplicate checks alone, clearing errors of
        ' other kinds as well. Callers run ValidaItens afterwards, which adds item errors back to
        ' rows without a duplicate. Exceptions are swallowed, leaving rows as far as the loop got.
        Try
            For Each estoqueED As estoqueED In mBindingSource.List
                Dim mensagem As StringBuilder = New StringBuilder
                ' IndexOf finds the first occurrence of this object, which is its own row.
                If (Not ValidaDuplicidadeItem(estoqueED, mBindingSource.List.IndexOf(estoqueED), mensagem)) Then
                    Me.dtgNotaFiscal.Rows(mBindingSource.List.IndexOf(estoqueED)).Cells(1).ErrorText = mensagem.ToString()
                Else
                    Me.dtgNotaFiscal.Rows(mBindingSource.List.IndexOf(estoqueED)).Cells(1).ErrorText = String.Empty
                End If
            Next
        Catch
        End Try
    End Sub
    'Fim da Validação de desmonte e duplicidade

    Private Sub ListaItens()
        ' Loads the items already tied to this note, keyed by the note's credenciado and internal
        ' id. They replace the grid's list and are appended to mListaEstoque. A null result leaves
        ' the empty list that MontaTela bound.
        Try
            If Not mNotaFiscalED Is Nothing Then
                Dim estoqueNotaFiscalED As estoqueNotaFiscalED = New estoqueNotaFiscalED
                estoqueNotaFiscalED.estoqueED = New estoqueED
                estoqueNotaFiscalED.estoqueED.codCredenciado = mNotaFiscalED.codCredenciado
                estoqueNotaFiscalED.notaFiscalED = New notaFiscalED
                estoqueNotaFiscalED.notaFiscalED.nroIntNotaFiscal = mNotaFiscalED.nroIntNotaFiscal
                ' The SOAP Specified flag makes the serializer send the id; without it the id is
                ' left out of the request.
                estoqueNotaFiscalED.notaFiscalED.nroIntNotaFiscalSpecified = True

                Dim ListaEstoquesED As estoqueED() = mEstoqueRN.listaEstoqueNotaFiscal(estoqueNotaFiscalED)
                If ListaEstoquesED IsNot Nothing Then

                    ' A new List is built from the returned array, so later grid edits change this
                    ' list and not the array.
                    mBindingSource.DataSource = New List(Of estoqueED)(ListaEstoquesED)

                    ' The same objects go into mListaEstoque so preparaDesmonte and baixarEstoque
                    ' see the loaded items.
                    For Each estoque As estoqueED In ListaEstoquesED
                        mListaEstoque.Add(estoque)
                    Next
                    Me.dtgNotaFiscal.Refresh()

                End If

            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs once from a constructor. It binds the grid, fills controls according to mTpTela, and
    ''' last decides whether the grid accepts new rows.
    ''' </summary>
    Private Sub MontaTela()
        Try
            ' The permission result is read later to decide whether the note value is shown.
            mPermValorNota = CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDAVALOR", "CONSULTAR")

            'Tabela NotaFiscal
            dtgNotaFiscal.AutoGenerateColumns = False

            'DataSource
            mBindingSource.DataSource = New List(Of estoqueED)
            ' With AutoGenerateColumns off, only the designer columns show, and CellFormatting
            ' fills columns 2 to 8 from the items' nested objects.
            dtgNotaFiscal.DataSource = mBindingSource

            If mTpTela = tpAcaoTela.Inclui Then

                Me.Text = "Novo Nota Fiscal de Venda/Transferência/Envio Conserto"

                Me.txtChaveNfe.Visible = False
                Me.txtProtocoloNfe.Visible = False
                Me.txtProtocoloCancelamentoNfe.Visible = False
                Me.txtTipoOperacao.Visible = False
                Me.txtValorNF.Visible = False
                Me.cbTipoOperacao.Visible = True
                ' A new note defaults the operation to Envio_Conserto, which the user can change
                ' in the combo.
                SELTETOR.CCdvGen.montaComboTpOperacaoSaida(Me.cbTipoOperacao, False)
                Me.cbTipoOperacao.Value = SELTETOR.CCdvGen.EnumDescription(tpNotaFiscalOperacao.Envio_Conserto)

                If Me.mListaEstoqueED IsNot Nothing AndAlso mListaEstoqueED.Count > 0 Then
                    ' Goes through Adicionar, so the handed-in items get the same duplicate and
                    ' item checks as searched ones.
                    Adicionar(mListaEstoqueED)
                End If

            ElseIf (mTpTela = tpAcaoTela.Altera Or mTpTela = tpAcaoTela.Replica) Then

                ' The operation can't change on an existing note, in either Altera or Replica.
                Me.cbTipoOperacao.ReadOnly = True
                If mTpTela = tpAcaoTela.Replica Then
                    Me.Text = String.Format("Detalhes Nota Fiscal de Venda/Transferência/Envio Conserto [{0}]", String.Concat(Me.mNotaFiscalED.nroNumero.ToString(), "/", Me.mNotaFiscalED.nroSerie.ToString()))
                    DesabilitaBotoes(True)
                    Me.dtgNotaFiscal.AllowUserToAddRows = False
                    Me.dtgNotaFiscal.AllowUserToDeleteRows = False
                    Me.dtgNotaFiscal.Columns("colCheckBox").Visible = False
                    Me.btnSalvar.Visible = False
                    Me.btnPesquisar.Visible = False
                    Me.btnRemover.Visible = False
                    ' The Detalhes button takes the place of the hidden Salvar button.
                    Me.btnDetalhes.Location = Me.btnSalvar.Location

                    Me.btnLimpar.Enabled = False
                    PopulaTipoOperacaoSaida(mNotaFiscalED.tpOperacao.Trim, False)
                    ' The value box shows only with the permission and when the note flags that it
                    ' carries a value.
                    Me.txtValorNF.Visible = mPermValorNota.Autorizado AndAlso mNotaFiscalED.valorNotaFiscalSpecified
                Else
                    Me.txtTipoOperacao.Visible = False
                    Me.cbTipoOperacao.Visible = True
                    Me.txtValorNF.Visible = False
                    ' Altera keeps the combo visible, rebuilt with the note's operation selected,
                    ' but still read-only.
                    PopulaTipoOperacaoSaida(mNotaFiscalED.tpOperacao.Trim, True)
                    Me.Text = String.Format("Editar Nota Fiscal de Venda/Transferência/Envio Conserto [{0}]", String.Concat(Me.mNotaFiscalED.nroNumero.ToString(), "/", Me.mNotaFiscalED.nroSerie.ToString()))
                End If

                If Not mNotaFiscalED Is Nothing Then
                    txtNotaNumero.Text = mNotaFiscalED.nroNumero.ToString
                    txtNotaSerie.Text = mNotaFiscalED.nroSerie
                    txtNotaCFOP.Text = mNotaFiscalED.nroCfop
                    ' The date goes through text and back, so it shows in the current culture's
                    ' general date format.
                    txtNotaDataEmissao.Text = FormatDateTime(CDate(mNotaFiscalED.dthEmissao.ToString), DateFormat.GeneralDate)
                    If Not mNotaFiscalED.pessoa Is Nothing Then
                        ' A linked person decides CPF or CNPJ by tpPessoa. Otherwise a stored
                        ' document of exactly 11 characters picks CPF and any other length, such
                        ' as 14, picks CNPJ. Checking a radio raises rbCPF_CheckedChanged, which
                        ' clears the name, so the name is filled further down, after this.
                        If mNotaFiscalED.pessoa.tpPessoa = CCdvGen.EnumDescription(tpPessoa.Fisica) Then
                            rbTpDocumento_CPF.Checked = True
                        Else
                            rbTpDocumento_CNPJ.Checked = True
                        End If
                    ElseIf (mNotaFiscalED.nroCnpjcpf IsNot Nothing And Not String.IsNullOrEmpty(mNotaFiscalED.nroCnpjcpf)) Then
                        If mNotaFiscalED.nroCnpjcpf.Length = 11 Then
                            rbTpDocumento_CPF.Checked = True
                        Else
                            rbTpDocumento_CNPJ.Checked = True
                        End If
                    End If
                    ' An NFe access key shows the key and protocol, turns the operation into text,
                    ' and locks both fields and buttons through DesabilitaBotoes(False), in
                    ' whatever mode.
                    If Not String.IsNullOrEmpty(mNotaFiscalED.nroChaveAcessoNFe) Then
                        txtChaveNfe.Text = mNotaFiscalED.nroChaveAcessoNFe
                        txtProtocoloNfe.Text = mNotaFiscalED.nroProtocoloNFe
                        PopulaTipoOperacaoSaida(mNotaFiscalED.tpOperacao.Trim, False)
                        DesabilitaBotoes(False)
                    Else
                        Me.txtChaveNfe.Visible = False
                        Me.txtProtocoloNfe.Visible = False
                    End If
                    ' A cancellation protocol wins over a reversal protocol; only the reversal
                    ' changes the field's label.
                    If Not String.IsNullOrEmpty(mNotaFiscalED.nroProtocoloCancelamento) Then
                        txtProtocoloCancelamentoNfe.Text = mNotaFiscalED.nroProtocoloCancelamento
                    ElseIf Not String.IsNullOrEmpty(mNotaFiscalED.nroProtocoloNFeEstorno) Then
                        txtProtocoloCancelamentoNfe.Text = mNotaFiscalED.nroProtocoloNFeEstorno
                        txtProtocoloCancelamentoNfe.LabelText = "Protocolo Estorno NFe:"
                    Else
                        Me.txtProtocoloCancelamentoNfe.Visible = False
                    End If
                    ' The text is filled only with the permission; whether the box is visible is
                    ' decided separately above.
                    If mPermValorNota.Autorizado Then
                        txtValorNF.Text = CCdvGen.formataValor(mNotaFiscalED.valorNotaFiscal)
                    End If
                    If Not mNotaFiscalED.nroCnpjcpf Is Nothing Then
                        txtClienteCPFCNPJ.Text = mNotaFiscalED.nroCnpjcpf.ToString
                    End If
                    txtClienteNome.Text = mNotaFiscalED.nomePessoa

                    If Me.mTpTela = tpAcaoTela.Replica Then
                        Me.txtClienteNome.ReadOnly = True
                    End If

                    'Lista de Itens e a vinculação com os itens da nota
                    ListaItens()
                    'fim da lista

                End If

            End If

            ' Enabled is turned off only by DesabilitaBotoes(False), that is, for a note with an
            ' NFe key; hiding the button in Replica doesn't change it. Editable grids enter edit
            ' on cell entry, and AllowNew lets CellEnter call AddNew for the blank row.
            If Me.btnSalvar.Enabled Then
                Me.dtgNotaFiscal.EditMode = DataGridViewEditMode.EditOnEnter
                Me.mBindingSource.AllowNew = True
            End If

            ' No row is chosen yet; CellContentClick enables Detalhes once a row is clicked.
            Me.btnDetalhes.Enabled = False

            Me.prOk.ReadOnly = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the operation either as read-only text (bHabilitaCombo False) or as the combo (True),
    ''' never both. In text mode the stored code is mapped to its display text for the four known
    ''' operations; any other code leaves the text unchanged.
    ''' </summary>
    Private Sub PopulaTipoOperacaoSaida(ByVal tpOperacao As String, ByVal bHabilitaCombo As Boolean)

        Me.txtTipoOperacao.Visible = Not bHabilitaCombo
        Me.cbTipoOperacao.Visible = bHabilitaCombo

        If Not bHabilitaCombo Then
            If tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Envio_Conserto)) Then
                Me.txtTipoOperacao.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Envio_Conserto)
            ElseIf tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Transferencia)) Then
                Me.txtTipoOperacao.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Transferencia)
            ElseIf tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Venda)) Then
                Me.txtTipoOperacao.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Venda)
            ElseIf tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Remessa_Deposito)) Then
                Me.txtTipoOperacao.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Remessa_Deposito)
            End If
        Else
            ' The combo is rebuilt before its value is set, so the stored code can be matched
            ' among its entries.
            SELTETOR.CCdvGen.montaComboTpOperacaoSaida(Me.cbTipoOperacao, True)
            Me.cbTipoOperacao.Value = CType(tpOperacao, String)
        End If

    End Sub

    ''' <summary>
    ''' With bApenasTextos True, only fields and the grid become read-only; Replica uses this and
    ''' hides the buttons itself. False also disables Pesquisar, Salvar and Remover.
    ''' </summary>
    Private Sub DesabilitaBotoes(ByVal bApenasTextos As Boolean)
        Try

            If Not bApenasTextos Then
                Me.btnPesquisar.Enabled = False
                Me.btnSalvar.Enabled = False
                Me.btnRemover.Enabled = False
            End If

            Me.txtNotaCFOP.ReadOnly = True
            Me.txtNotaDataEmissao.ReadOnly = True
            Me.txtNotaNumero.ReadOnly = True
            Me.txtNotaSerie.ReadOnly = True
            Me.txtClienteCPFCNPJ.ReadOnly = True
            Me.txtClienteNome.ReadOnly = True
            Me.txtChaveNfe.ReadOnly = True
            Me.txtProtocoloNfe.ReadOnly = True
            Me.txtProtocoloCancelamentoNfe.ReadOnly = True
            Me.txtTipoOperacao.ReadOnly = True

            Me.txtNotaCFOP.NoBorderReadOnly = True
            Me.txtNotaDataEmissao.NoBorderReadOnly = True
            Me.txtNotaNumero.NoBorderReadOnly = True
            Me.txtNotaSerie.NoBorderReadOnly = True
            Me.txtClienteCPFCNPJ.NoBorderReadOnly = True
            Me.txtClienteNome.NoBorderReadOnly = True
            Me.txtChaveNfe.NoBorderReadOnly = True
            Me.txtProtocoloNfe.NoBorderReadOnly = True
            Me.txtProtocoloCancelamentoNfe.NoBorderReadOnly = True
            Me.txtTipoOperacao.NoBorderReadOnly = True
            Me.txtValorNF.NoBorderReadOnly = True

            Me.rbTpDocumento_CNPJ.Enabled = False
            Me.rbTpDocumento_CPF.Enabled = False
            Me.txtNotaDataEmissao.ExibeCalendario = False

            Me.dtgNotaFiscal.ReadOnly = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Salvar()
        ' Valida and ConfirmaVenda can stop the save before anything changes. Then the header is
        ' copied from the fields, the person is resolved, the header is copied into the stock-side
        ' note, and mListaEstoque is trimmed to the grid. Only after all that is stock written
        ' off. An exception goes to TrataErro and the form stays open.
        Try

            If Valida() Then

                If ConfirmaVenda() Then

                    ' The number is parsed as Decimal first, so '000123' becomes 123; text that
                    ' isn't a number throws and lands in the Catch.
                    mNotaFiscalED.nroNumero = Convert.ToInt64(Decimal.Parse(Me.txtNotaNumero.Text))
                    mNotaFiscalED.nroNumeroSpecified = True
                    mNotaFiscalED.nroSerie = txtNotaSerie.Text
                    mNotaFiscalED.dthEmissao = CDate(txtNotaDataEmissao.TextMask)
                    mNotaFiscalED.dthEmissaoSpecified = True
                    mNotaFiscalED.nroCfop = txtNotaCFOP.Text

                    If mTpTela = tpAcaoTela.Inclui Then
                        'Inclusão
                        mNotaFiscalED.codCredenciado = FunServ.getMTM.Cliente
                        ' Only a new note gets these defaults: id 0, this credenciado, unfinished
                        ' entry, Saida type, the chosen operation and Ativo. An edited note keeps
                        ' the values it was loaded with.
                        mNotaFiscalED.nroIntNotaFiscal = 0
                        mNotaFiscalED.nroIntNotaFiscalSpecified = True
                        mNotaFiscalED.dthNotaFinalizada = Nothing
                        mNotaFiscalED.indDigitacaoFinalizada = CCdvGen.EnumDescription(tpIndSimNao.Nao)
                        mNotaFiscalED.tpNotaFiscal = CCdvGen.EnumDescription(tpNotaFiscal.Saida)

                        mNotaFiscalED.tpOperacao = cbTipoOperacao.Value.ToString.Trim
                        mNotaFiscalED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)
                    End If

                    ' AtribuiPessoa returns False both when there is no person at all, which is
                    ' allowed, and on an exception. Only an exception with a person set stops the
                    ' save.
                    If Not AtribuiPessoa(mNotaFiscalED) AndAlso mNotaFiscalED.pessoa IsNot Nothing Then
                        Exit Sub
                    End If

                    ' Must come after the header and person updates above, because it copies the
                    ' header as it stands now.
                    populaNotaFiscalEstoqueED()

                    ' An empty grid would give an empty array, but Valida has already required at
                    ' least one item.
                    Dim listaEstoqueED As estoqueED() = GeraArrayEstoqueEDs(False)
                    If listaEstoqueED.Length > 0 Then

                        'Implementação de conferência
                        ConfereErrosNaLista(listaEstoqueED)

                        ' Stock is written off from mListaEstoque, not from the cloned array,
                        ' which only served to trim it. The service returns the items that get
                        ' labels.
                        mListaEstoqueEtiqueta = mEstoqueRN.baixarEstoque(mListaEstoque.ToArray, mNotaFiscalEstoqueED, True)
                        CCdvGen.Aviso("Baixa realizada com sucesso!", "Confirmação", MsgBoxStyle.OkOnly)

                        ' The label form opens only when the service returned at least one item.
                        If Not mListaEstoqueEtiqueta Is Nothing AndAlso mListaEstoqueEtiqueta.Length > 0 Then
                            Dim fEstoqueEtiqueta As FrmEstoqueEtiqueta = New FrmEstoqueEtiqueta(mListaEstoqueEtiqueta)
                            FunGen.ShowForm(fEstoqueEtiqueta, True)
                        End If

                        ' Listeners are told after a successful write-off, and then the form
                        ' closes.
                        RaiseEvent notaFiscalSaidaAtualizado()
                        Me.Close()
                    End If

                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Collects the items whose column 0 check box is ticked, reading mBindingSource.List by row
    ''' index, so rows and list must stay in the same order. An empty cell compares as not ticked.
    ''' On error it returns Nothing.
    ''' </summary>
    Private Function GeraListaEstoqueSelecionados() As List(Of estoqueED)

        Try
            Dim listaSelecionados As List(Of estoqueED) = New List(Of estoqueED)

            For i As Integer = 0 To Me.dtgNotaFiscal.Rows.Count - 1
                If Me.dtgNotaFiscal.Rows(i).Cells(0).Value = True Then
                    listaSelecionados.Add(CType(mBindingSource.List(i), estoqueED))
                End If
            Next

            Return listaSelecionados

        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Removes each ticked item from the grid, from the set of coupling-flagged ids, and from
    ''' mListaEstoque by object reference. Nothing happens when no row is ticked, and removing an id
    ''' the dictionary doesn't hold does nothing.
    ''' </summary>
    Private Sub RemoveListaEstoqueEDsSelecionados()

        Try
            Dim ListaSelecionados As New List(Of estoqueED)
            ListaSelecionados = GeraListaEstoqueSelecionados()

            If ListaSelecionados.Count > 0 Then
                ' As in Adicionar, the blank row is left out meanwhile: under Mono, removing the last
                ' item moves the current cell onto that row, which adds an empty item.
                Dim bLinhaNova As Boolean = Me.dtgNotaFiscal.AllowUserToAddRows
                Me.dtgNotaFiscal.AllowUserToAddRows = False
                For Each estoqueED As estoqueED In ListaSelecionados
                    mBindingSource.Remove(estoqueED)
                    mlistaDesmonteEstoqueED.Remove(estoqueED.nroIntEstoque)
                    'remoção de itens para validação
                    mListaEstoque.Remove(estoqueED)
                Next
                Me.dtgNotaFiscal.AllowUserToAddRows = bLinhaNova
            End If


        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns one new estoqueED per grid row. Each copy is passed with its row's item to
    ''' FunGen.ClonarObjeto, and its notaFiscalSaidaED is then passed with mNotaFiscalEstoqueED, so
    ''' the copies carry this note.
    ''' </summary>
    Private Function GeraArrayEstoqueEDs(ByVal filtraCheckados As Boolean) As estoqueED()

        Try
            ' With an upper bound of Count-1, three items give indexes 0 to 2, and an empty list
            ' gives -1, a zero-length array.
            Dim arrayEstoque(mBindingSource.List.Count - 1) As estoqueED

            For i As Integer = 0 To arrayEstoque.Length - 1
                arrayEstoque(i) = New estoqueED
                FunGen.ClonarObjeto(arrayEstoque(i), mBindingSource.List(i))
                FunGen.ClonarObjeto(arrayEstoque(i).notaFiscalSaidaED, mNotaFiscalEstoqueED)
            Next

            Return arrayEstoque

        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Copies header fields from the note-service type to the stock-service type that baixarEstoque
    ''' takes. The two are distinct generated classes and can't be assigned to each other, so a
    ''' header field that must reach the write-off has to be copied here.
    ''' </summary>
    Private Sub populaNotaFiscalEstoqueED()

        mNotaFiscalEstoqueED.codCredenciado = mNotaFiscalED.codCredenciado
        mNotaFiscalEstoqueED.ctrDthAtu = mNotaFiscalED.ctrDthAtu
        mNotaFiscalEstoqueED.ctrDthAtuSpecified = mNotaFiscalED.ctrDthAtuSpecified
        mNotaFiscalEstoqueED.dthEmissao = mNotaFiscalED.dthEmissao
        mNotaFiscalEstoqueED.dthEmissaoSpecified = mNotaFiscalED.dthEmissaoSpecified
        mNotaFiscalEstoqueED.dthNotaFinalizada = mNotaFiscalED.dthNotaFinalizada
        mNotaFiscalEstoqueED.dthNotaFinalizadaSpecified = mNotaFiscalED.dthNotaFinalizadaSpecified
        mNotaFiscalEstoqueED.indDigitacaoFinalizada = mNotaFiscalED.indDigitacaoFinalizada
        mNotaFiscalEstoqueED.nomePessoa = mNotaFiscalED.nomePessoa
        mNotaFiscalEstoqueED.nroCfop = mNotaFiscalED.nroCfop
        mNotaFiscalEstoqueED.nroCnpjcpf = mNotaFiscalED.nroCnpjcpf
        mNotaFiscalEstoqueED.nroInscEstadual = mNotaFiscalED.nroInscEstadual
        mNotaFiscalEstoqueED.nroIntNotaFiscal = mNotaFiscalED.nroIntNotaFiscal
        mNotaFiscalEstoqueED.nroIntNotaFiscalSpecified = mNotaFiscalED.nroIntNotaFiscalSpecified
        mNotaFiscalEstoqueED.nroNumero = mNotaFiscalED.nroNumero
        mNotaFiscalEstoqueED.nroNumeroInformadoCdv = mNotaFiscalED.nroNumeroInformadoCdv
        mNotaFiscalEstoqueED.nroNumeroSpecified = mNotaFiscalED.nroNumeroSpecified
        mNotaFiscalEstoqueED.nroSerie = mNotaFiscalED.nroSerie
        mNotaFiscalEstoqueED.nroTelefone = mNotaFiscalED.nroTelefone
        mNotaFiscalEstoqueED.tpNotaFiscal = mNotaFiscalED.tpNotaFiscal
        mNotaFiscalEstoqueED.tpOperacao = mNotaFiscalED.tpOperacao
        mNotaFiscalEstoqueED.tpSituacao = mNotaFiscalED.tpSituacao
        mNotaFiscalEstoqueED.txtEmail = mNotaFiscalED.txtEmail
        mNotaFiscalEstoqueED.txtObs = mNotaFiscalED.txtObs


    End Sub

    ''' <summary>
    ''' Settles the customer on the note before saving, using mNotaFiscalED.pessoa as left by
    ''' txtClienteCPFCNPJ_KeyUp. A person outside the credenciado's own register (no
    ''' codCredenciadoCadastro, id above 0) is used as is. One from that register is first marked as
    ''' client through altera when it isn't already. A person with no id is created through inclui.
    ''' With no person at all it makes no call and returns the default False, which Salvar accepts.
    ''' </summary>
    Private Function AtribuiPessoa(ByRef notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As Boolean

        Try
            ' A fresh person-service client is created for this call and used through the With
            ' block.
            With CType(CCdvGen.CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)), SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)

                If Not mNotaFiscalED.pessoa Is Nothing Then
                    If String.IsNullOrEmpty(mNotaFiscalED.pessoa.codCredenciadoCadastro) And mNotaFiscalED.pessoa.nroIntPessoa > 0 Then
                        'Pessoa no WS
                        notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                        ' In every branch the document comes from the person record, while the
                        ' name is taken from the form field.
                        notaFiscalED.nomePessoa = txtClienteNome.Text
                        Return True
                    ElseIf (Not String.IsNullOrEmpty(mNotaFiscalED.pessoa.codCredenciadoCadastro) And mNotaFiscalED.pessoa.nroIntPessoa > 0) Then
                        'Pessoa desse credenciado
                        If mNotaFiscalED.pessoa.indCliente = CCdvGen.EnumDescription(tpIndSimNao.Nao) Then
                            Dim pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED = New SELTETOR.CdvPessoaSoapWS.pessoaED
                            FunGen.ClonarObjeto(pessoaED, mNotaFiscalED.pessoa)
                            pessoaED.indCliente = CCdvGen.EnumDescription(tpIndSimNao.Sim)
                            pessoaED = .altera(pessoaED)
                            FunGen.ClonarObjeto(notaFiscalED.pessoa, pessoaED)
                            notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                            notaFiscalED.nomePessoa = txtClienteNome.Text
                            Return True
                        Else
                            notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                            notaFiscalED.nomePessoa = txtClienteNome.Text
                            Return True
                        End If
                    ElseIf mNotaFiscalED.pessoa.nroIntPessoa <= 0 Then
                        'Pessoa foi informada manualmente
                        Dim pessoa As SELTETOR.CdvPessoaSoapWS.pessoaED = New SELTETOR.CdvPessoaSoapWS.pessoaED
                        ' The new person is registered to this credenciado as an active,
                        ' non-integrated client only, with the type taken from the CPF/CNPJ radio.
                        pessoa.codCredenciadoCadastro = FunServ.getMTM.Cliente
                        pessoa.nroCnpjcpf = txtClienteCPFCNPJ.Text
                        pessoa.nomePessoa = txtClienteNome.Text
                        If rbTpDocumento_CPF.Checked Then
                            pessoa.tpPessoa = CCdvGen.EnumDescription(tpPessoa.Fisica)
                        Else
                            pessoa.tpPessoa = CCdvGen.EnumDescription(tpPessoa.Juridica)
                        End If
                        pessoa.indFornecedor = CCdvGen.EnumDescription(tpIndSimNao.Nao)
                        pessoa.indCliente = CCdvGen.EnumDescription(tpIndSimNao.Sim)
                        pessoa.indNegociador = CCdvGen.EnumDescription(tpIndSimNao.Nao)
                        pessoa.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)
                        pessoa.tpIntegrado = CCdvGen.EnumDescription(tpIntegrado.Nao_Integrado)
                        pessoa = .inclui(pessoa)
                        FunGen.ClonarObjeto(notaFiscalED.pessoa, pessoa)
                        notaFiscalED.nroCnpjcpf = mNotaFiscalED.pessoa.nroCnpjcpf
                        notaFiscalED.nomePessoa = txtClienteNome.Text
                        Return True
                    End If
                End If

            End With

        Catch ex As Exception
            ' The message goes to TrataErro, and False makes Salvar stop because a person is set.
            FunGen.TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Adds searched or handed-in items to the grid and to mListaEstoque. Items the service reports
    ''' as 'aceito' with derivatives 'não aceito' get a note in column 5. Then the duplicate checks
    ''' run, and the item checks run with bParaInsercao True so coupling changes are gathered for
    ''' ConfirmaVenda.
    ''' </summary>
    Private Sub Adicionar(ByVal listaEstoqueEDs As List(Of estoqueED))
        Try
            ' Drops any half-entered new row first so it doesn't stay as an empty item among the
            ' added ones. A row whose code was accepted was already committed by EndEdit in
            ' CellEndEdit.
            mBindingSource.CancelEdit()
            If listaEstoqueEDs Is Nothing OrElse listaEstoqueEDs.Count = 0 Then
                Exit Sub
            End If

            ' The grid's blank row is left out while items go in: under Mono the first item of an
            ' empty list moves the current cell onto that row, which adds an empty item and fails.
            Dim bLinhaNova As Boolean = Me.dtgNotaFiscal.AllowUserToAddRows
            Me.dtgNotaFiscal.AllowUserToAddRows = False
            For Each estoqueED As estoqueED In listaEstoqueEDs
                'Bloco 1 - identificação dos itens listados na grid
                mBindingSource.Add(estoqueED)
                mListaEstoque.Add(estoqueED)

                If mEstoqueRN.isAceitoComDerivadosNaoAceito(estoqueED) Then
                    ' Writes straight into the cell of the item's row, found by IndexOf because
                    ' the item was just added.
                    Me.dtgNotaFiscal.Rows(mBindingSource.List.IndexOf(estoqueED)).Cells(5).Value = "Componente 'aceito' possui derivados na situação 'não aceito'."
                End If
            Next
            Me.dtgNotaFiscal.AllowUserToAddRows = bLinhaNova

            ValidaDuplicidadeItens()

            Dim mensagem As StringBuilder = New StringBuilder()
            ValidaItens(mensagem, True)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Duplicates are checked again before item checks because ValidaDuplicidadeItens rewrites
    ''' every ErrorText, so removing one row of a duplicate pair clears the other's error.
    ''' ValidaItens runs without bParaInsercao, so no new coupling entries are gathered.
    ''' </summary>
    Private Sub Remover()
        Try
            RemoveListaEstoqueEDsSelecionados()
            'Chamar Validação das Duplicidades
            ValidaDuplicidadeItens()

            Dim mensagem As StringBuilder = New StringBuilder()
            ValidaItens(mensagem)
            DesabilitarDetalhes()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the item in FrmEstoque in Replica mode; Nothing is ignored.
    ''' </summary>
    Private Sub Detalhes(ByVal estoqueED As estoqueED)
        Try
            If Not estoqueED Is Nothing Then
                Dim fEstoque As FrmEstoque = New FrmEstoque(tpAcaoTela.Replica, estoqueED)
                FunGen.ShowForm(fEstoque, True)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Rows.Count includes the blank row when adding is allowed, so a count of 1 means no items are
    ''' left.
    ''' </summary>
    Private Sub DesabilitarDetalhes()
        If Me.dtgNotaFiscal.Rows.Count - 1 = 0 Then
            Me.btnDetalhes.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Trims mListaEstoque until it is no longer than the array built from the grid. Each pass
    ''' walks the list, removes the first item whose nroIntEstoque isn't in the array, and recurses.
    ''' </summary>
    Private Sub ConfereErrosNaLista(ByVal listaEstoqueEDs As estoqueED())

        Dim i As Integer
        ' Example: mListaEstoque A,B,C with array A,C. The first pass keeps A (i becomes 1),
        ' removes B at index 1, and the recursion sees 2 against 2 and stops.
        If listaEstoqueEDs.Length < mListaEstoque.Count Then
            For Each estoque1 As estoqueED In mListaEstoque
                Dim existeNaListaFinal As Boolean = False
                For j As Integer = 0 To listaEstoqueEDs.Length - 1
                    If estoque1.nroIntEstoque = listaEstoqueEDs(j).nroIntEstoque Then
                        existeNaListaFinal = True
                        Exit For
                    End If
                Next

                'remove estoque da nossa lista
                If Not existeNaListaFinal Then
                    ' i counts the items kept so far, so it is the index of the current one. Exit
                    ' For is needed because the list changed under the For Each.
                    mListaEstoque.RemoveAt(i)
                    Exit For
                Else
                    i += 1
                End If
            Next
            ConfereErrosNaLista(listaEstoqueEDs)
        End If

    End Sub

    ''' <summary>
    ''' Asks only when ValidaItem has set bContemDesmonte. No is the default button and returns
    ''' False, which stops Salvar; an exception also returns the default False.
    ''' </summary>
    Private Function ConfirmaVenda() As Boolean
        Try
            If bContemDesmonte Then
                If MsgBox("A nota contém itens que terão o indicador de acoplamento alterado, conforme descrito na coluna ""Mensagem"". Deseja confirmar o salvamento da nota?", MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Confirmar Baixa") = MsgBoxResult.No Then
                    Return False
                End If
            End If
            Return True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

#Region "Eventos dos Controles"

    ''' <summary>
    ''' Column 6, which shows the 'Derivados' text from CellFormatting, opens FrmDerivado for the
    ''' current item. Any other column enables Detalhes when there is a current item.
    ''' </summary>
    Private Sub dtgNotaFiscal_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgNotaFiscal.CellContentClick
        Try
            Dim estoqueED As estoqueED = mBindingSource.Current

            If Not e.ColumnIndex = 6 Then
                If Not estoqueED Is Nothing Then
                    Me.btnDetalhes.Enabled = True
                Else
                    Me.btnDetalhes.Enabled = False
                End If
            ElseIf e.ColumnIndex = 6 Then
                Dim derivado As FrmDerivado = New FrmDerivado(estoqueED)
                FunGen.ShowForm(derivado, True)
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds display text for columns 2 to 8 from each item's nested objects. The blank row and
    ''' items whose nroIntEstoqueSpecified is unset, such as a fresh AddNew item, show raw values.
    ''' This runs for every painted cell, so the web service call for column 6 repeats on each
    ''' repaint.
    ''' </summary>
    Private Sub dtgNotaFiscal_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dtgNotaFiscal.CellFormatting
        Try
            ' The blank row has index Count and so is skipped.
            If e.RowIndex < Me.mBindingSource.List.Count Then
                If Me.mBindingSource.List.Item(e.RowIndex).GetType.Equals(GetType(estoqueED)) Then
                    Dim estoqueED As estoqueED = New estoqueED
                    estoqueED = CType(Me.mBindingSource.List.Item(e.RowIndex), estoqueED)

                    If estoqueED.nroIntEstoqueSpecified Then

                        Select Case e.ColumnIndex
                            Case Is = 2
                                If Not estoqueED Is Nothing Then
                                    If Not estoqueED.componenteED Is Nothing Then
                                        e.Value = estoqueED.componenteED.nomeComponente
                                    End If
                                End If
                            Case Is = 3
                                ' Placa and chassi join as 'P/C'; only a placa gives 'P/', and
                                ' only a chassi gives 'C'.
                                Dim placaChassi As String = String.Empty
                                If Not estoqueED Is Nothing Then
                                    If Not estoqueED.veiculoED Is Nothing Then
                                        If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtPlaca) Then placaChassi = estoqueED.veiculoED.txtPlaca & "/"
                                        If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtChassi) Then placaChassi += estoqueED.veiculoED.txtChassi
                                    End If
                                End If
                                e.Value = placaChassi
                            Case Is = 4
                                If Not estoqueED Is Nothing Then
                                    ' Gives marca/modelo/ano, such as 'M/X/2010'; the marca and
                                    ' ano parts are left out when missing.
                                    Dim marcaModeloAno As String = String.Empty
                                    If Not estoqueED.modeloED Is Nothing Then
                                        If Not estoqueED.modeloED.marcaED Is Nothing Then marcaModeloAno += estoqueED.modeloED.marcaED.nomeMarca & "/"
                                        marcaModeloAno += estoqueED.modeloED.nomeModelo
                                        If Not estoqueED.modeloAno Is Nothing Then
                                            marcaModeloAno += "/" & estoqueED.modeloAno.ano.ToString
                                        End If
                                    End If
                                    e.Value = marcaModeloAno
                                End If
                            Case Is = 5
                                'busca o tpsituacao (PRO 17996/PRO 20469)
                                If Not estoqueED Is Nothing AndAlso estoqueED.codSitPecaEstoque > 0 Then
                                    ' Only a situation code above 0 is looked up; otherwise the
                                    ' raw value stays.
                                    e.Value = CCdvGen.BuscaDescricaoSituacaoPeca(estoqueED.codSitPecaEstoque)
                                End If
                            Case Is = 6

                                ' Only active items with a component query the hierarchy.
                                ' 'Derivados' appears when the item has children, and clicking it
                                ' is what CellContentClick handles.
                                If Not estoqueED Is Nothing AndAlso (Not estoqueED.componenteED Is Nothing AndAlso estoqueED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)) Then
                                    Dim estoqueHierarquicoVO As estoqueHierarquicoVO = mEstoqueRN.consultaHierarquicaEstoque(estoqueED, True)

                                    If estoqueHierarquicoVO.listaFilhos IsNot Nothing Then
                                        e.Value = "Derivados"
                                    Else
                                        e.Value = ""
                                    End If
                                End If

                            Case Is = 7
                                Dim mensagem As String = String.Empty
                                If Not estoqueED Is Nothing Then

                                    ' Items not fit for replacement get one of three texts: three
                                    ' specific part ids share the first, reconditioned items get
                                    ' the second, and all others the third. Otherwise an RT
                                    ' validation of ProblemaCadastro or NaoPermitida gives 'Não
                                    ' apta à reposição'.
                                    If estoqueED.componenteED.pecaED.indAptaReposicao.Equals("N") Then
                                        If (estoqueED.componenteED.pecaED.nroIntPeca.Equals(319L) Or estoqueED.componenteED.pecaED.nroIntPeca.Equals(473L) Or estoqueED.componenteED.pecaED.nroIntPeca.Equals(474L)) Then
                                            mensagem = "Port. CALMETEC/RS 146/18 " & ChrW(147) & " Vedada comercialização de vidros com n. VIS como peça de reposição"
                                        ElseIf estoqueED.indRecond.ToUpper().Equals("S") Then
                                            mensagem = "Recondicionada"
                                        Else
                                            mensagem = "Proibida destinação à" & ChrW(160) & "reposição"
                                        End If
                                    ElseIf Not estoqueED.tpValidacaoRT Is Nothing AndAlso (estoqueED.tpValidacaoRT.Equals(CCdvGen.EnumDescription(tpValidacaoRT.ProblemaCadastro)) Or estoqueED.tpValidacaoRT.Equals(CCdvGen.EnumDescription(tpValidacaoRT.NaoPermitida))) Then
                                        mensagem = "Não apta à reposição"
                                    End If

                                    'Valida Mensagem
                                    If (Not mListaPreparaDesmonte Is Nothing) Then
                                        ' Matching is by stock id, and the first matching entry
                                        ' sets the tooltip.
                                        For Each estoque As estoqueED In mListaPreparaDesmonte
                                            If (estoque.nroIntEstoque = estoqueED.nroIntEstoque) Then
                                                ' The baixa message from the last preparaDesmonte
                                                ' goes into the tooltip of this row's Mensagem cell.
                                                Me.dtgNotaFiscal.Rows(e.RowIndex).Cells(7).ToolTipText = estoque.txtMensagemBaixa
                                                Exit For
                                            End If
                                        Next
                                    End If
                                End If
                                e.Value = mensagem
                            Case Is = 8
                                If (Not estoqueED Is Nothing) Then
                                    If Not estoqueED.notaFiscalRetornoED Is Nothing Then
                                        ' The return note shows as
                                        ' nroNumeroInformadoCdv/nroNumero/nroSerie.
                                        e.Value = estoqueED.notaFiscalRetornoED.nroNumeroInformadoCdv & "/" & estoqueED.notaFiscalRetornoED.nroNumero & "/" & estoqueED.notaFiscalRetornoED.nroSerie
                                    End If
                                End If
                        End Select

                    End If

                End If

            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Inclui and Altera focus the grid and open an edit; Replica focuses the date field instead.
    ''' </summary>
    Private Sub FrmNotaFiscalSaida_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, including when a child dialog closes, so the grid cell is
        ' repositioned and put into edit each time: the code cell of the last list item. (Under
        ' Mono, moving onto the blank row adds empty items to the list, which Salvar then refuses.)
        If Me.mTpTela = tpAcaoTela.Altera Or Me.mTpTela = tpAcaoTela.Inclui Then
            Me.dtgNotaFiscal.Focus()
            If Me.mTpTela = tpAcaoTela.Inclui Then
                If mBindingSource.List.Count > 0 Then Me.dtgNotaFiscal.CurrentCell = Me.dtgNotaFiscal.Rows(Me.mBindingSource.List.Count - 1).Cells(1)
            Else
                If mBindingSource.List.Count > 0 Then
                    ' In Altera the jump to the last row happens only when the first item is a
                    ' stored one, with nroIntEstoque above 0.
                    Dim mEstoqueED As estoqueED = Me.mBindingSource.List(0)
                    If mEstoqueED.nroIntEstoque > 0 Then Me.dtgNotaFiscal.CurrentCell = Me.dtgNotaFiscal.Rows(Me.mBindingSource.List.Count - 1).Cells(1)
                End If
            End If
            Me.dtgNotaFiscal.BeginEdit(False)
        Else
            Me.txtNotaDataEmissao.Focus()
        End If
    End Sub

    Private Sub btnPesquisar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        ' The search filter asks for uncoupled, active items not yet on an outgoing note. Whatever
        ' PesquisaEstoque returns goes to Adicionar, which returns at once on Nothing or an empty
        ' list.
        Dim estoquePesqED As New estoquePesqED
        With estoquePesqED
            .indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.NaoAcoplado)
            .notaFiscalSaidaED = Nothing
            .tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)

            Adicionar(PesquisaEstoque(estoquePesqED))
        End With
    End Sub

    Private Sub btnRemover_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Remover()
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Salvar()
    End Sub

    Private Sub btnDetalhes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDetalhes.Click

        ' Only an item with a stock id above 0 opens, so an unresolved row is skipped.
        Dim estoqueED As estoqueED = mBindingSource.Current
        If estoqueED.nroIntEstoque > 0 Then
            Detalhes(estoqueED)
        End If
    End Sub

    Private Sub dtgNotaFiscal_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgNotaFiscal.CellEnter
        ' Entering the blank row adds its item here, with the blank row put back below it, so that
        ' Mono's own new-row handling (which adds items and moves the current cell) never runs.
        ' Only a user's click or key counts, not the grid's own moves while it is built.
        If e.RowIndex = Me.dtgNotaFiscal.NewRowIndex AndAlso e.RowIndex = Me.mBindingSource.Count AndAlso (Me.dtgNotaFiscal.Focused OrElse Control.MouseButtons = MouseButtons.Left) Then
            Me.dtgNotaFiscal.AllowUserToAddRows = False
            Me.mBindingSource.AddNew()
            Me.dtgNotaFiscal.AllowUserToAddRows = True
            ' The AddNew item now sits at e.RowIndex. The current cell is set back onto it in the
            ' same column, so typing goes into that item rather than into the restored blank row.
            Me.dtgNotaFiscal.CurrentCell = Me.dtgNotaFiscal.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If
    End Sub

    Private Sub dtgNotaFiscal_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgNotaFiscal.CellEndEdit
        ' Mono raises CellValidated before the typed value reaches the item, and this event while it
        ' still uses the current cell; so a code is checked here, and a row left at 0 (whose new item
        ' is cancelled) only once the grid is done, with no current cell to move onto the blank row.
        ' A row given a code keeps its new item (EndEdit), so a later CancelEdit (Adicionar) leaves it.
        If e.ColumnIndex = 1 AndAlso e.RowIndex < Me.mBindingSource.Count AndAlso CType(Me.mBindingSource(e.RowIndex), estoqueED).nroSequencialCdv = 0 Then
            ' BeginInvoke queues the lambda to run after this event has returned and the grid has
            ' finished the edit.
            Me.BeginInvoke(New MethodInvoker(Sub()
                                                 Me.dtgNotaFiscal.CurrentCell = Nothing
                                                 dtgNotaFiscal_RowValidating(sender, e)
                                             End Sub))
        Else
            dtgNotaFiscal_RowValidating(sender, e)
            Me.mBindingSource.EndEdit()
        End If
    End Sub

    Private Sub dtgNotaFiscal_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dtgNotaFiscal.DataError
        ' Handling the event stops the grid from showing its own error dialog, such as for letters
        ' typed into the numeric code cell.
        e.Cancel = False
    End Sub

    Private Sub dtgNotaFiscal_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dtgNotaFiscal.CellBeginEdit
        Try
            ' Column 0, the check box, is always editable. Any other cell opens only while its
            ' value is "0", as in the code cell of a new item whose nroSequencialCdv is still 0,
            ' so a resolved code can't be retyped.
            If Not e.ColumnIndex = 0 AndAlso dtgNotaFiscal.Rows(e.RowIndex).Cells(e.ColumnIndex).Value <> "0" Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name this runs when a cell's edit ends (called from CellEndEdit), and it only
    ''' acts on column 1 (Código). A typed code is resolved to its stock item, checked, and put in
    ''' the row even when the checks fail. The failure stays as the cell's ErrorText, which
    ''' ValidaItens later counts as a pending error.
    ''' </summary>
    Private Sub dtgNotaFiscal_RowValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Trace.TraceInformation("RowValidating e.ColumnIndex={0} e.RowIndex={1}", e.ColumnIndex, e.RowIndex)
        Try
            ' The blank row at index Count has no item behind it.
            If e.RowIndex < Me.mBindingSource.List.Count Then
                Dim estoqueED As estoqueED = CType(Me.mBindingSource.List.Item(e.RowIndex), estoqueED)
                'coluna 1: Linha Validating
                If (e.ColumnIndex = 1) Then
                    'codigo foi informado
                    If estoqueED.nroSequencialCdv <> 0 Then

                        'amarra o numero com componentes
                        Dim estoquePesqED As New estoquePesqED
                        With estoquePesqED
                            .veiculoED = New veiculoED
                            .modeloED = New modeloED
                            .modeloED.marcaED = New marcaED
                            .componenteED = New componenteED
                            .componenteED.pecaED = New pecaED
                            .notaFiscalEntradaED = New notaFiscalED
                            .notaFiscalSaidaED = New notaFiscalED
                            ' The search uses the note's credenciado, or FunServ.getMTM.Cliente
                            ' when the note has none yet, as on a new note.
                            If String.IsNullOrEmpty(Me.mNotaFiscalED.codCredenciado) Then
                                .codCredenciado = FunServ.getMTM.Cliente
                            Else
                                .codCredenciado = Me.mNotaFiscalED.codCredenciado
                            End If
                            .nroSequencialCdv = estoqueED.nroSequencialCdv
                            .nroSequencialCdvSpecified = True

                            Dim listaEstoqueEDs As estoqueED() = mEstoqueRN.lista(estoquePesqED)

                            ' Exactly one match is required; none or several give 'Item de estoque
                            ' não existe!', and the typed item stays in the row.
                            If (Not listaEstoqueEDs Is Nothing AndAlso listaEstoqueEDs.Length = 1) Then

                                Dim mensagem As StringBuilder = New StringBuilder()

                                'Adiciona item no validador
                                Dim jaAdicionouItemValidacao As Boolean = False
                                ' Matching here is by nroIntEstoque rather than by object, so
                                ' retyping a code already present doesn't add it twice.
                                For Each itemValidador As estoqueED In mListaEstoque
                                    If itemValidador.nroIntEstoque = listaEstoqueEDs(0).nroIntEstoque Then
                                        jaAdicionouItemValidacao = True
                                    End If
                                Next

                                If Not jaAdicionouItemValidacao Then mListaEstoque.Add(listaEstoqueEDs(0))
                                'fim da adição de itens no validador

                                If (Not mListaEstoque Is Nothing) Then

                                    ' preparaDesmonte sees the whole list including this item, and
                                    ' ValidaItem runs with bParaInsercao True so any coupling
                                    ' message is gathered.
                                    mListaPreparaDesmonte = mEstoqueRN.preparaDesmonte(mListaEstoque.ToArray)

                                    If (ValidaItem(mListaPreparaDesmonte, listaEstoqueEDs(0), mensagem, True)) Then

                                        ' Duplicates are checked against the current position,
                                        ' which is the row being edited.
                                        If (ValidaDuplicidadeItem(listaEstoqueEDs(0), mBindingSource.Position, mensagem)) Then
                                            ' The found item replaces the typed one in every
                                            ' outcome; only the ErrorText differs. For the last
                                            ' row (Count 3, row 2: 2 > 1) it is appended and the
                                            ' old one removed at row 2, so it lands in the same
                                            ' place. Other rows are assigned at Position.
                                            If e.RowIndex > mBindingSource.List.Count - 2 Then
                                                mBindingSource.List.Add(listaEstoqueEDs(0))
                                                mBindingSource.List.RemoveAt(e.RowIndex)
                                            Else
                                                mBindingSource.List(mBindingSource.Position) = listaEstoqueEDs(0)
                                            End If
                                            ' CurrentCell is still the edited code cell here, so
                                            ' the error lands on the row just validated.
                                            Me.dtgNotaFiscal.CurrentCell.ErrorText = String.Empty
                                            Me.dtgNotaFiscal.Refresh()
                                        Else
                                            If e.RowIndex > mBindingSource.List.Count - 2 Then
                                                mBindingSource.List.Add(listaEstoqueEDs(0))
                                                mBindingSource.List.RemoveAt(e.RowIndex)
                                            Else
                                                mBindingSource.List(mBindingSource.Position) = listaEstoqueEDs(0)
                                            End If
                                            Me.dtgNotaFiscal.CurrentCell.ErrorText = mensagem.ToString()
                                            Me.dtgNotaFiscal.Refresh()
                                        End If
                                    Else
                                        If e.RowIndex > mBindingSource.List.Count - 2 Then
                                            mBindingSource.List.Add(listaEstoqueEDs(0))
                                            mBindingSource.List.RemoveAt(e.RowIndex)
                                        Else
                                            mBindingSource.List(mBindingSource.Position) = listaEstoqueEDs(0)
                                        End If
                                        Me.dtgNotaFiscal.CurrentCell.ErrorText = mensagem.ToString()
                                        Me.dtgNotaFiscal.Refresh()
                                    End If

                                End If
                            Else
                                If e.RowIndex > mBindingSource.List.Count - 2 Then
                                    mBindingSource.List.Add(estoqueED)
                                    mBindingSource.List.RemoveAt(e.RowIndex)
                                Else
                                    mBindingSource.List(mBindingSource.Position) = estoqueED
                                End If
                                Me.dtgNotaFiscal.CurrentCell.ErrorText = "Item de estoque não existe!"
                                Me.dtgNotaFiscal.Refresh()
                            End If
                        End With
                    Else
                        ' A code of 0 means nothing was typed, so the pending AddNew item is
                        ' dropped.
                        mBindingSource.CancelEdit()

                    End If
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Controles Cliente"
    ''' <summary>
    ''' Switches the document mask between CPF and CNPJ. It re-runs the lookup with Nothing
    ''' arguments only when the field can take focus; CanFocus is false while the form isn't shown,
    ''' so MontaTela's radio check does no lookup. The name is then cleared and made editable.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTpDocumento_CNPJ.CheckedChanged, rbTpDocumento_CPF.CheckedChanged
        Try
            If Me.rbTpDocumento_CPF.Checked Then
                Me.txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            Else
                Me.txtClienteCPFCNPJ.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
            If Me.txtClienteCPFCNPJ.CanFocus Then
                Me.txtClienteCPFCNPJ_KeyUp(Nothing, Nothing)
                Me.txtClienteCPFCNPJ.Focus()
            End If
            Me.txtClienteNome.Text = String.Empty
            Me.txtClienteNome.ReadOnly = False
            Me.txtClienteNome.Enabled = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every key release restarts the person: mNotaFiscalED.pessoa becomes a fresh empty person,
    ''' and the note's document and name are emptied. A lookup happens only at 11 or more characters
    ''' with a valid document.
    ''' </summary>
    Private Sub txtClienteCPFCNPJ_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClienteCPFCNPJ.KeyUp
        Try
            mNotaFiscalED.pessoa = New SELTETOR.CdvNotaFiscalSoapWS.pessoaED
            mNotaFiscalED.nroCnpjcpf = String.Empty
            mNotaFiscalED.nomePessoa = String.Empty
            ' Shorter or invalid text leaves pessoa as Nothing, which AtribuiPessoa and Salvar
            ' treat as no customer.
            If Not Me.txtClienteCPFCNPJ.Text.Length < 11 Then
                If Me.txtClienteCPFCNPJ.IsValid Then
                    With CType(CCdvGen.CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)), SELTETOR.CdvPessoaSoapWS.PessoaSoapClient)

                        Dim pessoaED As SELTETOR.CdvPessoaSoapWS.pessoaED = New SELTETOR.CdvPessoaSoapWS.pessoaED
                        ' The first search, through pesquisaCredenciado, uses no registering
                        ' credenciado, situation Inativo, this document and this person type. A
                        ' hit locks the name to the stored one.
                        pessoaED.codCredenciadoCadastro = String.Empty
                        pessoaED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Inativo)
                        pessoaED.nroCnpjcpf = Me.txtClienteCPFCNPJ.Text.Trim
                        If rbTpDocumento_CPF.Checked Then
                            pessoaED.tpPessoa = CCdvGen.EnumDescription(tpPessoa.Fisica)
                        Else
                            pessoaED.tpPessoa = CCdvGen.EnumDescription(tpPessoa.Juridica)
                        End If
                        Dim listaPessoasED As SELTETOR.CdvPessoaSoapWS.pessoaED() = .pesquisaCredenciado(pessoaED)
                        If Not listaPessoasED Is Nothing Then
                            ' Only the first match is used, passed with mNotaFiscalED.pessoa to
                            ' FunGen.ClonarObjeto.
                            Me.txtClienteNome.Text = listaPessoasED(0).nomePessoa
                            Me.txtClienteNome.ReadOnly = True
                            Me.txtClienteNome.Enabled = False
                            FunGen.ClonarObjeto(mNotaFiscalED.pessoa, listaPessoasED(0))
                        Else
                            ' The second search, through lista, looks in this credenciado's own
                            ' register; a hit fills the name but leaves it editable. With no hit
                            ' the fresh empty person stays, and AtribuiPessoa then takes its no-id
                            ' path and creates it.
                            pessoaED.codCredenciadoCadastro = FunServ.getMTM.Cliente
                            listaPessoasED = .lista(pessoaED)
                            If Not listaPessoasED Is Nothing Then
                                Me.txtClienteNome.Text = listaPessoasED(0).nomePessoa
                                FunGen.ClonarObjeto(mNotaFiscalED.pessoa, listaPessoasED(0))
                            Else
                                Me.txtClienteNome.Text = String.Empty
                            End If
                            Me.txtClienteNome.ReadOnly = False
                            Me.txtClienteNome.Enabled = True
                        End If
                    End With
                Else
                    Me.txtClienteNome.ReadOnly = False
                    Me.txtClienteNome.Enabled = True
                    Me.txtClienteNome.Text = String.Empty
                    mNotaFiscalED.pessoa = Nothing
                End If
            Else
                Me.txtClienteNome.ReadOnly = False
                Me.txtClienteNome.Enabled = True
                Me.txtClienteNome.Text = String.Empty
                mNotaFiscalED.pessoa = Nothing
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtClienteCPFCNPJ_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClienteCPFCNPJ.Leave
        ' Shows the error as soon as the field is left. Empty text leaves any earlier error as it
        ' is, and Valida clears and rechecks everything on save.
        Try
            'já atrbui a variável aqui pois em caso de clicar direto no botão salvar não obedece a ordem
            If Not String.IsNullOrEmpty(Me.txtClienteCPFCNPJ.Text) Then
                If Not Me.txtClienteCPFCNPJ.IsValid Then
                    Me.prValidacao.SetError(Me.txtClienteCPFCNPJ, "Campo 'CPF/CNPJ' é inválido.")
                Else
                    Me.prValidacao.RemoveError(txtClienteCPFCNPJ)
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' ResetaCamposPesquisa resets the form's controls. The grid list, mListaEstoque and the
    ''' coupling set are emptied together so they stay in step.
    ''' </summary>
    Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)

            Me.mBindingSource.Clear()
            mListaEstoque.Clear()
            mlistaDesmonteEstoqueED.Clear()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

End Class
