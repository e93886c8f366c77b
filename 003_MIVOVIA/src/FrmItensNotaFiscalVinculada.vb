' Shows a purchase note beside the outgoing note linked to it by NF-e access key, lists that
' outgoing note's stock items, and on confirmation asks the stock service to import them. The
' constructor looks up the linked note through the note service, and only when one is found does
' it build the screen. Building the screen fills read-only header fields for both notes and loads
' the items into a grid through a shared BindingSource. Cell formatting reads each row's stock
' record from that BindingSource by row index, so grid row i and list entry i must stay aligned.
' The OK handler sends the purchase note's identifiers and the linked key to the stock service and
' closes the form whether or not the call succeeds.
Imports System.ComponentModel
Imports SELTETOR
Imports NorteNix.Util
Public Class FrmItensNotaFiscalVinculada

    ''' <summary>
    ''' Proxy for the stock service, created once per form through the shared factory; it is used
    ''' both to list the outgoing note's items and to run the import.
    ''' </summary>
    Private mEstoqueRN As CdvEstoqueSoapWS.EstoqueSoapClient = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
    Private mNotaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CType(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)
    ''' <summary>
    ''' Single data source for the grid; formatting and selection index into its List, so it must
    ''' hold the same rows, in the same order, as the grid.
    ''' </summary>
    Private mBindingSource As New BindingSource
    Private mNotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Search record filled only in the OK handler and sent to the import call; it belongs to the
    ''' stock service's namespace, not the note service's.
    ''' </summary>
    Private mNotaFiscalPesqED As New CdvEstoqueSoapWS.notaFiscalPesqED
    Private mNotaFiscalVinculadaED As CdvNotaFiscalSoapWS.notaFiscalED
    Private mPermImportar As NorteNix.Servidor.Permissoes.Permissao

    ''' <summary>
    ''' Set to True by both OK and Cancel; it stays False when the import call fails.
    ''' </summary>
    Private bOperacaoConcluida As Boolean

    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)

        InitializeComponent()
        ' Read before the screen is built, because MontaTela uses it to enable or disable the OK
        ' button.
        mPermImportar = CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEENTRADA", "IMPORTAR")

        Try
            Dim vNotaFiscalSaida() As CdvNotaFiscalSoapWS.notaFiscalED

            FunGen.ClonarObjeto(mNotaFiscalED, notaFiscalED)

            ' The linked note is found by matching its own access key against the purchase note's
            ' nroChaveAcessoNFeVinculada; only the first match is used.
            vNotaFiscalSaida = mNotaFiscalRN.lista(New CdvNotaFiscalSoapWS.notaFiscalPesqED With {.nroChaveAcessoNFe = notaFiscalED.nroChaveAcessoNFeVinculada})

            ' When no linked note comes back, MontaTela is skipped, so the title, grid binding and
            ' OK permission keep their designer settings.
            If vNotaFiscalSaida IsNot Nothing AndAlso vNotaFiscalSaida.Length > 0 Then
                mNotaFiscalVinculadaED = vNotaFiscalSaida(0)
                MontaTela()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub MontaTela()
        Try
            Me.Text = String.Format("Importar componentes da Nota Fiscal de Compra [{0}]", (mNotaFiscalED.nroNumero.ToString() & "/" & mNotaFiscalED.nroSerie.ToString()))

            dtgItensNfSaida.AutoGenerateColumns = False

            ' Binds an empty list first, so the grid has a valid source even when no items are
            ' loaded later.
            mBindingSource.DataSource = New List(Of CdvEstoqueSoapWS.estoqueED)
            dtgItensNfSaida.DataSource = mBindingSource
            dtgItensNfSaida.AllowUserToAddRows = False
            dtgItensNfSaida.AllowUserToDeleteRows = False

            ' OK is enabled only when the user holds the stock-entry import permission.
            prOk.OKEnabled = mPermImportar.Autorizado

            DesabilitaCampos(True)

            If mNotaFiscalED IsNot Nothing Then

                ' Only an Entrada note type shows the Entrada text; any other value shows Saida.
                Me.txtTipoNfCompra.Text = IIf(mNotaFiscalED.tpNotaFiscal = CCdvGen.EnumDescription(tpNotaFiscal.Entrada), CCdvGen.EnumDescription(tpNotaFiscal_text.Entrada), CCdvGen.EnumDescription(tpNotaFiscal_text.Saida))

                ' Only Entrada and Transferencia are mapped; any other operation leaves the field
                ' empty.
                If mNotaFiscalED.tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Entrada)) Then
                    Me.txtOperacaoNfCompra.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Entrada)
                ElseIf mNotaFiscalED.tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Transferencia)) Then
                    Me.txtOperacaoNfCompra.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Transferencia)
                End If

                Me.txtDataEmissaoNfCompra.Text = FormatDateTime(mNotaFiscalED.dthEmissao.ToString(), DateFormat.GeneralDate)
                Me.txtCodigoNfCompra.Text = mNotaFiscalED.nroNumeroInformadoCdv.ToString()
                Me.txtNumeroNfCompra.Text = mNotaFiscalED.nroNumero.ToString()
                Me.txtSerieNfCompra.Text = mNotaFiscalED.nroSerie
                Me.txtChaveNfCompra.Text = mNotaFiscalED.nroChaveAcessoNFe

                If mNotaFiscalVinculadaED IsNot Nothing Then

                    ' The linked note is always labeled as an outgoing note, whatever its own type
                    ' field says.
                    Me.txtTipoNfSaida.Text = CCdvGen.EnumDescription(tpNotaFiscal_text.Saida)

                    If mNotaFiscalVinculadaED.tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Saida)) Then
                        Me.txtOperacaoNfSaida.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Saida)
                    ElseIf mNotaFiscalVinculadaED.tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Transferencia)) Then
                        Me.txtOperacaoNfSaida.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Transferencia)
                    ElseIf mNotaFiscalVinculadaED.tpOperacao.Equals(CCdvGen.EnumDescription(tpNotaFiscalOperacao.Retorno)) Then
                        Me.txtOperacaoNfSaida.Text = CCdvGen.EnumDescription(tpNotaFiscalOperacao_text.Retorno)
                    End If

                    Me.txtDataEmissaoNfSaida.Text = FormatDateTime(mNotaFiscalVinculadaED.dthEmissao.ToString(), DateFormat.GeneralDate)

                    ' Without an access key the field is hidden rather than left blank.
                    If mNotaFiscalVinculadaED.nroChaveAcessoNFe IsNot Nothing Then
                        Me.txtChaveNfSaida.Text = mNotaFiscalVinculadaED.nroChaveAcessoNFe.ToString()
                    Else
                        Me.txtChaveNfSaida.Visible = False
                    End If

                    ' ListarItens returns Nothing on failure or when there is no linked note, and
                    ' ListarItensNfSaida then keeps the empty list bound above.
                    ListarItensNfSaida(ListarItens())
                End If

            End If

            ' Set after loading so the BindingSource cannot add rows, which matches the grid's
            ' AllowUserToAddRows setting.
            mBindingSource.AllowNew = False

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function ListarItens() As CdvEstoqueSoapWS.estoqueED()
        Try
            If (mNotaFiscalVinculadaED IsNot Nothing) Then
                ' Filters by the linked note's credenciado and internal number, sorted ascending
                ' by nroSequencialCdv. The Specified flag is set so the SOAP serializer sends
                ' nroIntNotaFiscal; otherwise the value-type field would be left out of the
                ' request.
                Return mEstoqueRN.lista(New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = mNotaFiscalVinculadaED.codCredenciado, _
                                                                       .notaFiscalSaidaED = New CdvEstoqueSoapWS.notaFiscalED With {.nroIntNotaFiscal = mNotaFiscalVinculadaED.nroIntNotaFiscal, _
                                                                                                                                    .nroIntNotaFiscalSpecified = True}, _
                                                                        .propLista = New CdvEstoqueSoapWS.propLista With {.ordem = {New CdvEstoqueSoapWS.ordem With {.propriedade = "nroSequencialCdv", .asc = True}}}})

            End If
            Return Nothing
        Catch ex As Exception
            ' A listing failure is shown as an informational notice and not passed to TrataErro,
            ' so the form still opens with an empty grid.
            CCdvGen.Aviso("Não foi possível listar os itens da nota de saída.", Me.Text, MsgBoxStyle.Information)
            Return Nothing
        End Try
    End Function

    Private Sub ListarItensNfSaida(ByVal listaEstoqueEDs As CdvEstoqueSoapWS.estoqueED())
        Try
            ' Drops any pending edit on the current row before the data source is replaced.
            mBindingSource.CancelEdit()

            ' A null or empty result leaves the current data source in place, so the grid shows no
            ' rows.
            If listaEstoqueEDs Is Nothing OrElse listaEstoqueEDs.Count = 0 Then
                Exit Sub
            End If

            ' Copies the array into a List so the BindingSource gets a list it can manage.
            mBindingSource.DataSource = New List(Of CdvEstoqueSoapWS.estoqueED)(listaEstoqueEDs)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub DesabilitaCampos(ByVal bSomenteLeitura As Boolean)
        Try
            ' The loop expects every child of both group boxes to be a prMask. Any exception is
            ' caught below, which ends the loop early.
            For indice As Integer = 0 To gpbNotaFiscalRetorno.Controls.Count - 1
                TryCast(gpbNotaFiscalRetorno.Controls.Item(indice), NorteNix.Controls.Gerais.prMask).ReadOnly = bSomenteLeitura
                TryCast(gpbNotaFiscalRetorno.Controls.Item(indice), NorteNix.Controls.Gerais.prMask).NoBorderReadOnly = bSomenteLeitura
            Next

            For indice As Integer = 0 To gpbNotaFiscalSaida.Controls.Count - 1
                TryCast(gpbNotaFiscalSaida.Controls.Item(indice), NorteNix.Controls.Gerais.prMask).ReadOnly = bSomenteLeitura
                TryCast(gpbNotaFiscalSaida.Controls.Item(indice), NorteNix.Controls.Gerais.prMask).NoBorderReadOnly = bSomenteLeitura
            Next
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function GeraListaEstoqueSelecionados() As CdvEstoqueSoapWS.estoqueED()
        Try
            Dim listaVeiculos As New List(Of CdvEstoqueSoapWS.estoqueED)
            For i As Integer = 0 To dtgItensNfSaida.Rows.Count - 1
                ' Column 0's cell value is treated as a check flag. Row i is mapped to
                ' mBindingSource.List(i), which holds only while the grid keeps the binding order.
                If dtgItensNfSaida.Rows(i).Cells(0).Value = True Then
                    listaVeiculos.Add(CType(mBindingSource.List(i), CdvEstoqueSoapWS.estoqueED))
                End If
            Next
            Return listaVeiculos.ToArray()
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    Private Sub Detalhes(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)
        Try
            If estoqueED IsNot Nothing Then
                ' Opens the stock record in view-only mode. A Nothing argument opens nothing.
                Dim frmEstoque As New FrmEstoque(SELTETOR.tpAcaoTela.Visualizar, estoqueED)
                FunGen.ShowForm(frmEstoque, True)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies a note from the note service's proxy type into the stock service's proxy type field
    ''' by field, because the two generated types are distinct. Each Specified flag is copied with
    ''' its value so the serializer sends the same optional fields. Fields not listed here, such as
    ''' the access keys, are not carried over.
    ''' </summary>
    Private Function populaNotaFiscalEstoqueED(ByVal NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED) As CdvEstoqueSoapWS.notaFiscalED
        Try
            Dim objNotaAcoplado As New CdvEstoqueSoapWS.notaFiscalED
            objNotaAcoplado.codCredenciado = NotaFiscalED.codCredenciado
            objNotaAcoplado.ctrDthAtu = NotaFiscalED.ctrDthAtu
            objNotaAcoplado.ctrDthAtuSpecified = NotaFiscalED.ctrDthAtuSpecified
            objNotaAcoplado.dthEmissao = NotaFiscalED.dthEmissao
            objNotaAcoplado.dthEmissaoSpecified = NotaFiscalED.dthEmissaoSpecified
            objNotaAcoplado.dthNotaFinalizada = NotaFiscalED.dthNotaFinalizada
            objNotaAcoplado.dthNotaFinalizadaSpecified = NotaFiscalED.dthNotaFinalizadaSpecified
            objNotaAcoplado.indDigitacaoFinalizada = NotaFiscalED.indDigitacaoFinalizada
            objNotaAcoplado.nomePessoa = NotaFiscalED.nomePessoa
            objNotaAcoplado.nroCfop = NotaFiscalED.nroCfop
            objNotaAcoplado.nroCnpjcpf = NotaFiscalED.nroCnpjcpf
            objNotaAcoplado.nroInscEstadual = NotaFiscalED.nroInscEstadual
            objNotaAcoplado.nroIntNotaFiscal = NotaFiscalED.nroIntNotaFiscal
            objNotaAcoplado.nroIntNotaFiscalSpecified = NotaFiscalED.nroIntNotaFiscalSpecified
            objNotaAcoplado.nroNumero = NotaFiscalED.nroNumero
            objNotaAcoplado.nroNumeroInformadoCdv = NotaFiscalED.nroNumeroInformadoCdv
            objNotaAcoplado.nroNumeroSpecified = NotaFiscalED.nroNumeroSpecified
            objNotaAcoplado.nroSerie = NotaFiscalED.nroSerie
            objNotaAcoplado.nroTelefone = NotaFiscalED.nroTelefone
            objNotaAcoplado.tpNotaFiscal = NotaFiscalED.tpNotaFiscal
            objNotaAcoplado.tpOperacao = NotaFiscalED.tpOperacao
            objNotaAcoplado.tpSituacao = NotaFiscalED.tpSituacao
            objNotaAcoplado.txtEmail = NotaFiscalED.txtEmail
            objNotaAcoplado.txtObs = NotaFiscalED.txtObs

            Return objNotaAcoplado
        Catch ex As Exception
            ' Rethrows with the same message and keeps the original exception as the inner one.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#Region " dtgNotaFiscal "

    Private Sub dtgItensNfSaida_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dtgItensNfSaida.CellFormatting
        Try
            ' Guards against rows the grid may format beyond the bound list's count.
            If e.RowIndex < mBindingSource.List.Count Then
                ' Exact type match: a subclass of estoqueED would not be formatted.
                If mBindingSource.List(e.RowIndex).GetType().Equals(GetType(CdvEstoqueSoapWS.estoqueED)) Then

                    Dim estoqueED As New CdvEstoqueSoapWS.estoqueED()

                    estoqueED = CType(mBindingSource.List(e.RowIndex), CdvEstoqueSoapWS.estoqueED)

                    If estoqueED IsNot Nothing Then
                        Select Case e.ColumnIndex
                            Case 0
                                If estoqueED.componenteED IsNot Nothing Then
                                    e.Value = estoqueED.componenteED.nomeComponente
                                End If
                            ' indAcoplado is passed through as is.
                            Case 1
                                If estoqueED IsNot Nothing Then
                                    e.Value = estoqueED.indAcoplado
                                End If
                            ' Joins plate and chassis with a slash. For example, plate "P1" and
                            ' chassis "C9" give "P1/C9"; plate only gives "P1/"; chassis only
                            ' gives "C9"; no vehicle gives an empty string.
                            Case 2
                                Dim strPlacaChassi As String = String.Empty

                                If estoqueED.veiculoED IsNot Nothing Then
                                    If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtPlaca) Then
                                        strPlacaChassi = estoqueED.veiculoED.txtPlaca & "/"
                                    End If

                                    If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtChassi) Then
                                        strPlacaChassi = strPlacaChassi & estoqueED.veiculoED.txtChassi
                                    End If
                                End If

                                e.Value = strPlacaChassi

                            ' Builds brand/model/year. For example, brand "B", model "M" and year
                            ' 2010 give "B/M/2010"; without a brand the result is "M/2010";
                            ' without a model record it is empty.
                            Case 3
                                Dim strMarcaModeloAno As String = String.Empty

                                If estoqueED.modeloED IsNot Nothing Then
                                    If estoqueED.modeloED.marcaED IsNot Nothing Then
                                        strMarcaModeloAno &= estoqueED.modeloED.marcaED.nomeMarca & "/"
                                    End If

                                    strMarcaModeloAno &= estoqueED.modeloED.nomeModelo

                                    If estoqueED.modeloAno IsNot Nothing Then
                                        strMarcaModeloAno &= "/" & estoqueED.modeloAno.ano.ToString()
                                    End If
                                End If

                                e.Value = strMarcaModeloAno
                        End Select
                    End If
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgItensNfSaida_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dtgItensNfSaida.DataError
        ' Handling this event keeps the grid from showing its default error dialog for bad cell
        ' values.
        e.Cancel = False
    End Sub

    Private Sub dtgItensNfSaida_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dtgItensNfSaida.CellBeginEdit
        Try
            ' Editing is always allowed in column 0. In any other column, a cell can be edited
            ' only when its value compares equal to "0".
            If e.ColumnIndex <> 0 AndAlso dtgItensNfSaida.Rows(e.RowIndex).Cells.Item(e.ColumnIndex).Value <> "0" Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " prOk e prCancela "

    Private Sub prOk_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            ' The purchase note's internal number, with its Specified flag, and the linked note's
            ' access key together identify what the stock service imports.
            mNotaFiscalPesqED.nroIntNotaFiscal = mNotaFiscalED.nroIntNotaFiscal
            mNotaFiscalPesqED.nroIntNotaFiscalSpecified = True
            mNotaFiscalPesqED.nroChaveAcessoNFeVinculada = mNotaFiscalVinculadaED.nroChaveAcessoNFe
            mNotaFiscalPesqED.codCredenciado = mNotaFiscalED.codCredenciado

            ' The screen's selection is not sent; the service receives only the note identifiers.
            mEstoqueRN.importaNotaTransferida(mNotaFiscalPesqED)

            CCdvGen.Aviso("Importação dos itens realizada com sucesso!", Me.Text, MsgBoxStyle.OkOnly)

            bOperacaoConcluida = True
            Me.Close()

        Catch ex As Exception
            FunGen.TrataErro(ex)
            ' The form closes even on failure, leaving bOperacaoConcluida False.
            Me.Close()
        End Try
    End Sub

    Private Sub prOk_CancelarClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prOk.CancelarClick
        Try
            CCdvGen.Aviso("Operação cancelada com sucesso!", Me.Text, MsgBoxStyle.OkOnly)

            ' Cancel also marks the operation as concluded, so this flag does not tell a cancel
            ' apart from a successful import.
            bOperacaoConcluida = True
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
