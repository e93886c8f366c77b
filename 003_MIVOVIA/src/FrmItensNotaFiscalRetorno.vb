' Shows a return invoice and the outgoing invoice it refers to, loads the stock items linked to
' that outgoing invoice from the stock web service, and lets the user tick items to send back to
' stock. The constructor stores the invoice and calls MontaTela, which fills the read-only header
' fields and passes the result of ListarItens to ListarItensNfSaida, which binds it to the grid
' through mBindingSource. CellFormatting builds the text for display columns 2 to 5 from nested
' objects. On OK, GeraListaEstoqueSelecionados collects the ticked rows, populaNotaFiscalEstoqueED
' converts the invoice, and both are sent to retornarEstoque. Grid row i and binding list position
' i must refer to the same item, because selection and formatting both use one index for the two.
Imports NorteNix
Imports NorteNix.Util
Imports SELTETOR


Public Class FrmItensNotaFiscalRetorno
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Stock service client created through CCdvGen.CreateWS. ListarItens uses it to load items and
    ''' prOk_OKClick uses it to return them.
    ''' </summary>
    Private mEstoqueRN As CdvEstoqueSoapWS.EstoqueSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
    ''' <summary>
    ''' Sits between the grid and the item list. GeraListaEstoqueSelecionados and CellFormatting use
    ''' a grid row index directly as a position in its List.
    ''' </summary>
    Private mBindingSource As New System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Return invoice shown on the form. Its notaFiscalSaida supplies the outgoing invoice whose
    ''' items are listed.
    ''' </summary>
    Private mNotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED

    ' permissões
    Private mPermEditar As Servidor.Permissoes.Permissao

#Region " Construtores & Inicializadores "

    '' Construtor Padrão para WinForm
    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)

        ' chamada necessária para o suporte ao Windows Form Designer
        InitializeComponent()

        'permissões
        mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "ALTERAR")

        ' Any failure while filling the form goes to TrataErro, so the form can still open partly
        ' filled.
        Try

            ' mNotaFiscalED must be set before MontaTela runs, because every header field and the
            ' item query read it.
            ClonarObjeto(Me.mNotaFiscalED, notaFiscalED)
            '' Insira o código na inicialização após chamar InitializeComponent
            MontaTela()

        Catch ex As Exception
            TrataErro(ex)
        End Try


    End Sub

#End Region


#Region " Métodos Privados "

    ''' <summary>
    ''' Monta a tela de acordo com as regras 
    ''' </summary>
    Private Sub MontaTela()

        Try

            'Seta titulo 
            Me.Text = String.Format("Selecionar componentes Nota Fiscal de Retorno [{0}]", _
                                    Me.mNotaFiscalED.nroNumero.ToString() + "/" + Me.mNotaFiscalED.nroSerie.ToString())

            ' OK is enabled only when the ESTOQUE/ALTERAR permission read in the constructor is
            ' authorized.
            Me.prOk.OKEnabled = Me.mPermEditar.Autorizado


            ' Only the designer columns are shown. CellFormatting depends on their fixed positions
            ' 2 to 5.
            Me.dtgItensNfSaida.AutoGenerateColumns = False
            ' Binds an empty list first, so the grid has a source even when no items come back.
            ' ListarItensNfSaida keeps this empty list in that case.
            Me.mBindingSource.DataSource = New List(Of CdvEstoqueSoapWS.estoqueED)()

            Me.dtgItensNfSaida.DataSource = mBindingSource

            ' Blocking row insertion and deletion keeps grid rows one-to-one with binding list
            ' positions.
            Me.dtgItensNfSaida.AllowUserToAddRows = False
            Me.dtgItensNfSaida.AllowUserToDeleteRows = False

            ' The tick itself is read from cell index 0 by GeraListaEstoqueSelecionados and
            ' CellBeginEdit.
            Me.dtgItensNfSaida.Columns("colCheckBox").Visible = True


            ' selecionar padroes nas tela

            Me.DesabilitaCampos(True)

            'Nota Fiscal Retorno 
            If Not Me.mNotaFiscalED Is Nothing Then

                ' Any tpNotaFiscal other than the Entrada description is displayed as Saída.
                Me.txtTipoNfRetorno.Text = IIf(Me.mNotaFiscalED.tpNotaFiscal = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscal.Entrada), _
                                                SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscal_text.Entrada), _
                                                SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscal_text.Saida))


                ' tpOperacao holds an enum description string, and the text shown comes from the
                ' matching _text enum. An operation outside these three leaves the field
                ' unchanged.
                If Me.mNotaFiscalED.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.ComponeteRetornadoReformaCarroceira)) Then
                    Me.txtOperacaoNfRetorno.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.ComponeteRetornadoReformaCarroceira)
                ElseIf Me.mNotaFiscalED.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.RetornoEstoque)) Then
                    Me.txtOperacaoNfRetorno.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.RetornoEstoque)
                ElseIf Me.mNotaFiscalED.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.ComponenteulizadoNaReformaCarroceria)) Then
                    Me.txtOperacaoNfRetorno.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.ComponenteulizadoNaReformaCarroceria)
                End If

                ' The date is turned into text and then formatted by FormatDateTime as a general
                ' date.
                Me.txtDataEmissaoNfRetorno.Text = FormatDateTime(Me.mNotaFiscalED.dthEmissao.ToString(), DateFormat.GeneralDate)

                Me.txtCodigoNfRetorno.Text = Me.mNotaFiscalED.nroNumeroInformadoCdv.ToString()
                Me.txtNumeroNfRetorno.Text = Me.mNotaFiscalED.nroNumero.ToString()
                Me.txtSerieNfRetorno.Text = Me.mNotaFiscalED.nroSerie


                'NOta fical saida 
                If Not Me.mNotaFiscalED.notaFiscalSaida Is Nothing Then

                    ' The outgoing type is always shown as Saída. It is not read from the object.
                    Me.txtTipoNfSaida.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscal_text.Saida)

                    ' Same mapping as for the return invoice, but over the three outgoing
                    ' operations. Any other value leaves the field unchanged.
                    If Me.mNotaFiscalED.notaFiscalSaida.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.VendaOrdem)) Then
                        Me.txtOperacaoNfSaida.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.VendaOrdem)
                    ElseIf Me.mNotaFiscalED.notaFiscalSaida.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.ComponentVendaDiversos)) Then
                        Me.txtOperacaoNfSaida.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.ComponentVendaDiversos)
                    ElseIf Me.mNotaFiscalED.notaFiscalSaida.tpOperacao.Equals(SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.ComponenteEnviadoReformaCarroceria)) Then
                        Me.txtOperacaoNfSaida.Text = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao_text.ComponenteEnviadoReformaCarroceria)
                    End If


                    ' A missing CFOP is shown as a dash.
                    If Not Me.mNotaFiscalED.notaFiscalSaida.nroCfop Is Nothing Then
                        Me.txtCFOPNfSaida.Text = Me.mNotaFiscalED.notaFiscalSaida.nroCfop.ToString()
                    Else
                        Me.txtCFOPNfSaida.Text = "-"
                    End If

                    Me.txtNumeroNfSaida.Text = Me.mNotaFiscalED.notaFiscalSaida.nroNumero.ToString()
                    Me.txtSerieNfSaida.Text = Me.mNotaFiscalED.notaFiscalSaida.nroSerie

                    Me.txtDataEmissaoNfSaida.Text = FormatDateTime(Me.mNotaFiscalED.notaFiscalSaida.dthEmissao.ToString(), DateFormat.GeneralDate)

                    ' A missing access key hides the field instead of leaving it blank.
                    If Not Me.mNotaFiscalED.notaFiscalSaida.nroChaveAcessoNFe Is Nothing Then
                        Me.txtChaveNfSaida.Text = Me.mNotaFiscalED.notaFiscalSaida.nroChaveAcessoNFe.ToString()
                    Else
                        Me.txtChaveNfSaida.Visible = False
                    End If

                    ' Items are queried only when an outgoing invoice exists. ListarItens reads
                    ' notaFiscalSaida.nroIntNotaFiscal, so it needs that object.
                    Me.ListarItensNfSaida(ListarItens)

                End If

            End If

            mBindingSource.AllowNew = False

            ' Details stays disabled until CellContentClick finds a current item.
            btnDetalhes.Enabled = False


        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Searches stock by the accredited party code and the outgoing invoice's internal number. It
    ''' returns Nothing when there is no invoice or the call fails, and ListarItensNfSaida treats
    ''' that the same as an empty result.
    ''' </summary>
    Private Function ListarItens() As CdvEstoqueSoapWS.estoqueED()

        Try
            If Not Me.mNotaFiscalED Is Nothing Then
                Dim estoquePesqED As New CdvEstoqueSoapWS.estoquePesqED()

                estoquePesqED.codCredenciado = Me.mNotaFiscalED.codCredenciado
                estoquePesqED.notaFiscalSaidaED = New CdvEstoqueSoapWS.notaFiscalED()
                estoquePesqED.notaFiscalSaidaED.nroIntNotaFiscal = Me.mNotaFiscalED.notaFiscalSaida.nroIntNotaFiscal
                ' Without the Specified flag set, XmlSerializer would leave nroIntNotaFiscal out
                ' of the request.
                estoquePesqED.notaFiscalSaidaED.nroIntNotaFiscalSpecified = True

                Return Me.mEstoqueRN.lista(estoquePesqED)

            End If

            Return Nothing

        Catch ex As Exception
            ' A failed query only shows a notice, and the grid keeps its empty list.
            SELTETOR.CCdvGen.Aviso("Não foi possível listar os itens da nota de saída.", Me.Text, MsgBoxStyle.Information)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Atribui a coleção de <code>estoqueED</code> 
    ''' retornada da consulta a propriedade <code>DataSource</code> do grid de itens da nota fisca de saída    
    ''' </summary>
    ''' <param name="listaEstoqueEDs">Coleção de <code>estoqueED</code></param>
    Private Sub ListarItensNfSaida(ByVal listaEstoqueEDs As CdvEstoqueSoapWS.estoqueED())
        Try

            ' Discards any pending edit before the data source may be replaced.
            Me.mBindingSource.CancelEdit()

            ' Nothing or zero items keeps the list already bound.
            If listaEstoqueEDs Is Nothing OrElse _
                listaEstoqueEDs.Count = 0 Then

                Exit Sub

            End If

            ' Wraps the returned array in a new List before binding it to the grid.
            Me.mBindingSource.DataSource = New List(Of CdvEstoqueSoapWS.estoqueED)(listaEstoqueEDs)


        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Desabilita controles quando em estado somente leitura
    ''' </summary>
    Private Sub DesabilitaCampos(ByVal bSomenteLeitura As Boolean)
        ' Sets ReadOnly and NoBorderReadOnly on each control in the two invoice group boxes, with
        ' each control cast through TryCast to prMask.
        Try
            ' todos as controles digitavéis devem assumir o estado de bsomente leita

            Dim intControle As Integer

            For intControle = 0 To gpbNotaFiscalRetorno.Controls.Count - 1
                TryCast(gpbNotaFiscalRetorno.Controls(intControle), NorteNix.Controls.Gerais.prMask).ReadOnly = bSomenteLeitura
                TryCast(gpbNotaFiscalRetorno.Controls(intControle), NorteNix.Controls.Gerais.prMask).NoBorderReadOnly = bSomenteLeitura
            Next

            For intControle = 0 To gpbNotaFiscalSaida.Controls.Count - 1
                TryCast(gpbNotaFiscalSaida.Controls(intControle), NorteNix.Controls.Gerais.prMask).ReadOnly = bSomenteLeitura
                TryCast(gpbNotaFiscalSaida.Controls(intControle), NorteNix.Controls.Gerais.prMask).NoBorderReadOnly = bSomenteLeitura
            Next

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the grid rows and takes the item at the same binding list position for each row whose
    ''' cell 0 is True. It returns an empty array when nothing is ticked, and Nothing after
    ''' TrataErro on failure. prOk_OKClick handles both as no selection.
    ''' </summary>
    Private Function GeraListaEstoqueSelecionados() As CdvEstoqueSoapWS.estoqueED()
        Try

            Dim estoqueEDs As New List(Of CdvEstoqueSoapWS.estoqueED)

            For i As Integer = 0 To Me.dtgItensNfSaida.Rows.Count - 1

                If Me.dtgItensNfSaida.Rows(i).Cells(0).Value = True Then
                    estoqueEDs.Add(CType(Me.mBindingSource.List(i), CdvEstoqueSoapWS.estoqueED))
                End If

            Next

            Return estoqueEDs.ToArray()

        Catch ex As Exception
            TrataErro(ex)

            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Opens FrmEstoque in Consultar mode for the given item. Nothing opens nothing.
    ''' </summary>
    Private Sub Detalhes(ByVal estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED)
        Try

            If Not estoqueED Is Nothing Then

                Dim frm As New FrmEstoque(SELTETOR.tpAcaoTela.Consultar, estoqueED)

                ShowForm(frm, True)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies each field from the invoice service's class into the stock service's separate
    ''' notaFiscalED class, which retornarEstoque needs. Each Specified flag is copied with its
    ''' value, so the serialized request keeps the same present/absent state. notaFiscalSaida is not
    ''' copied.
    ''' </summary>
    Private Function populaNotaFiscalEstoqueED(ByVal NotaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) _
                                                  As SELTETOR.CdvEstoqueSoapWS.notaFiscalED
        Try
            Dim NotaFiscalEstoqueED As New SELTETOR.CdvEstoqueSoapWS.notaFiscalED

            NotaFiscalEstoqueED.codCredenciado = NotaFiscalED.codCredenciado
            NotaFiscalEstoqueED.ctrDthAtu = NotaFiscalED.ctrDthAtu
            NotaFiscalEstoqueED.ctrDthAtuSpecified = NotaFiscalED.ctrDthAtuSpecified
            NotaFiscalEstoqueED.dthEmissao = NotaFiscalED.dthEmissao
            NotaFiscalEstoqueED.dthEmissaoSpecified = NotaFiscalED.dthEmissaoSpecified
            NotaFiscalEstoqueED.dthNotaFinalizada = NotaFiscalED.dthNotaFinalizada
            NotaFiscalEstoqueED.dthNotaFinalizadaSpecified = NotaFiscalED.dthNotaFinalizadaSpecified
            NotaFiscalEstoqueED.indDigitacaoFinalizada = NotaFiscalED.indDigitacaoFinalizada
            NotaFiscalEstoqueED.nomePessoa = NotaFiscalED.nomePessoa
            NotaFiscalEstoqueED.nroCfop = NotaFiscalED.nroCfop
            NotaFiscalEstoqueED.nroCnpjcpf = NotaFiscalED.nroCnpjcpf
            NotaFiscalEstoqueED.nroInscEstadual = NotaFiscalED.nroInscEstadual
            NotaFiscalEstoqueED.nroIntNotaFiscal = NotaFiscalED.nroIntNotaFiscal
            NotaFiscalEstoqueED.nroIntNotaFiscalSpecified = NotaFiscalED.nroIntNotaFiscalSpecified
            NotaFiscalEstoqueED.nroNumero = NotaFiscalED.nroNumero
            NotaFiscalEstoqueED.nroNumeroInformadoCdv = NotaFiscalED.nroNumeroInformadoCdv
            NotaFiscalEstoqueED.nroNumeroSpecified = NotaFiscalED.nroNumeroSpecified
            NotaFiscalEstoqueED.nroSerie = NotaFiscalED.nroSerie
            NotaFiscalEstoqueED.nroTelefone = NotaFiscalED.nroTelefone
            NotaFiscalEstoqueED.tpNotaFiscal = NotaFiscalED.tpNotaFiscal
            NotaFiscalEstoqueED.tpOperacao = NotaFiscalED.tpOperacao
            NotaFiscalEstoqueED.tpSituacao = NotaFiscalED.tpSituacao
            NotaFiscalEstoqueED.txtEmail = NotaFiscalED.txtEmail
            NotaFiscalEstoqueED.txtObs = NotaFiscalED.txtObs

            Return NotaFiscalEstoqueED

        Catch ex As Exception
            ' Rethrows with the same message and the original as inner exception. The caller's
            ' TrataErro handles it.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region


#Region " Eventos dos Componentes "

    ''' <summary>
    ''' Details is enabled only while the binding source has a current item.
    ''' </summary>
    Private Sub dtgItensNfSaida_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgItensNfSaida.CellContentClick
        Try
            Dim estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED = mBindingSource.Current
            If Not estoqueED Is Nothing Then
                btnDetalhes.Enabled = True
            Else
                btnDetalhes.Enabled = False
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the displayed value of columns 2 to 5 with text built from the row's nested
    ''' objects. Columns 0 and 1 show their bound values.
    ''' </summary>
    Private Sub dtgItensNfSaida_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dtgItensNfSaida.CellFormatting
        Try
            ' Guard that keeps the row index inside the binding list before it is used for lookup.
            If e.RowIndex < mBindingSource.List.Count Then

                If mBindingSource.List.Item(e.RowIndex).GetType().Equals(GetType(SELTETOR.CdvEstoqueSoapWS.estoqueED)) Then

                    Dim estoqueED As New SELTETOR.CdvEstoqueSoapWS.estoqueED()

                    estoqueED = CType(mBindingSource.List(e.RowIndex), SELTETOR.CdvEstoqueSoapWS.estoqueED)

                    If Not estoqueED Is Nothing Then

                        Select Case e.ColumnIndex
                            Case 2 ' Coluna Componente
                                If Not estoqueED.componenteED Is Nothing Then
                                    e.Value = estoqueED.componenteED.nomeComponente
                                End If

                            Case 3
                                ' Builds plate/chassis text. Plate P and chassis C give "P/C",
                                ' plate only gives "P/", chassis only gives "C", and no vehicle
                                ' gives "".
                                Dim placaChassi As String = String.Empty
                                If Not estoqueED.veiculoED Is Nothing Then

                                    If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtPlaca) Then
                                        placaChassi = estoqueED.veiculoED.txtPlaca + "/"
                                    End If

                                    If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtChassi) Then
                                        placaChassi += estoqueED.veiculoED.txtChassi
                                    End If

                                End If

                                e.Value = placaChassi

                            Case 4
                                ' Builds brand/model/year text. Brand M, model X and year 2010
                                ' give "M/X/2010", and with no brand the result is "X/2010". With
                                ' no modeloED the result is "" even when modeloAno is set.
                                Dim marcaModeloAno As String = String.Empty

                                If Not estoqueED.modeloED Is Nothing Then

                                    If Not estoqueED.modeloED.marcaED Is Nothing Then
                                        marcaModeloAno += estoqueED.modeloED.marcaED.nomeMarca + "/"
                                    End If


                                    marcaModeloAno += estoqueED.modeloED.nomeModelo

                                    If Not estoqueED.modeloAno Is Nothing Then
                                        marcaModeloAno = marcaModeloAno & "/" & estoqueED.modeloAno.ano.ToString()
                                    End If

                                End If

                                e.Value = marcaModeloAno
                            Case 5
                                e.Value = estoqueED.txtObs

                        End Select

                    End If

                End If

            End If




        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub FrmItensNotaFiscalRetorno_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub btnDetalhes_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnDetalhes.Click

        ' Details opens only for items with a positive stock number.
        Dim estoqueED As CdvEstoqueSoapWS.estoqueED = Me.mBindingSource.Current

        If estoqueED.nroIntEstoque > 0 Then
            Detalhes(estoqueED)
        End If

    End Sub

    ''' <summary>
    ''' Handling this event stops the DataGridView from showing its default error dialog for bad
    ''' cell values.
    ''' </summary>
    Private Sub dtgItensNfSaida_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dtgItensNfSaida.DataError
        e.Cancel = False
    End Sub

    Private Sub dtgItensNfSaida_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dtgItensNfSaida.CellBeginEdit

        Try

            ' Column 0 (the tick) can always be edited. Any other column can be edited only while
            ' its value equals "0".
            If e.ColumnIndex <> 0 AndAlso Me.dtgItensNfSaida.Rows(e.RowIndex).Cells(e.ColumnIndex).Value <> "0" Then
                e.Cancel = True
            Else
                e.Cancel = False
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The form closes after every path that does not throw: after a return, after No in the
    ''' confirmation, and when nothing is ticked. A failure goes to TrataErro and leaves the form
    ''' open.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            Dim estoqueEDs As CdvEstoqueSoapWS.estoqueED()

            estoqueEDs = GeraListaEstoqueSelecionados()

            If Not estoqueEDs Is Nothing AndAlso estoqueEDs.Length > 0 Then
                ' DefaultButton2 makes No the default answer to the confirmation.
                If MsgBox("Os itens da Nota de Saída selecionados retornarão ao estoque. Deseja confirmar a operação?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmar Itens Nota de Retorno") = MsgBoxResult.Yes Then
                    ' The invoice conversion runs before the service call, so a conversion error
                    ' stops the return and skips the success notice.
                    Me.mEstoqueRN.retornarEstoque(estoqueEDs, populaNotaFiscalEstoqueED(Me.mNotaFiscalED))

                    SELTETOR.CCdvGen.Aviso("Retorno dos itens realizado com sucesso.", "Confirmar Itens Nota de Retorno", MsgBoxStyle.OkOnly)
                End If
            Else
                SELTETOR.CCdvGen.Aviso("Nenhum item selecionado!", "Confirmar Itens Nota de Retorno", MsgBoxStyle.OkOnly)
            End If

            Me.Close()

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

#End Region

End Class
