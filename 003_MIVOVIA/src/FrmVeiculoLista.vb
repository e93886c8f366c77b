''' <summary>
''' Lists vehicles from a SOAP vehicle service in a paged grid, filtered by plate, chassis and
''' observation, and opens the vehicle form to view, create or change a record. The constructor
''' reads the include and alter permissions and sets up the shared paging state mPropLista (pages of
''' 50, sorted by plate ascending). Localizar sends that state with every query and advances it
''' after each non-empty page. A fresh search resets the offset, while the grid's "more" button
''' keeps it and appends the next page. Cells are filled on demand in CellAddValue, and a change
''' reported by the vehicle form clears the list and searches again from the start.
''' </summary>
Public Class FrmVeiculoLista
    ''' <summary>
    ''' Only its componenteAtualizado event is handled here, and that handler reruns the search.
    ''' </summary>
    Private WithEvents oFormEditar As FrmComponenteEditar
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    ''' <summary>
    ''' Paging and sort state shared by all searches; the constructor replaces it with a configured
    ''' instance.
    ''' </summary>
    Private mPropLista As New SELTETOR.CdvVeiculoSoapWS.propLista
    Private WithEvents mFrmVeiculo As FrmVeiculo
    ''' <summary>
    ''' Created once with the form and reused for every credenciado cell, so each row rendered in
    ''' that column costs one invoice service call.
    ''' </summary>
    Private mNotaFiscalRN As SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))

    Public Sub New()
        InitializeComponent()
        'Efetua a verificação de permissão.
        Try
            ' Both permissions come from the CDV module's VEICULO object; their Autorizado flags
            ' are checked again on selection changes and menu clicks.
            mPermIncluir = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "INCLUIR")
            mPermEditar = SELTETOR.CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "ALTERAR")
            'Caso não tenha permissão desabilita o botão Novo.
            dtgVeiculos.getItemMenu("mnuPRLObjNovo").SetaPermissao(mPermIncluir)
            ' Novo is enabled exactly when the include permission is authorized.
            dtgVeiculos.getItemMenu("mnuPRLObjNovo").Enabled = IIf(mPermIncluir.Autorizado, True, False)
            'Caso não tenha permissão Incluir e Alterar desabilita o botão Editar.
            dtgVeiculos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermIncluir)
            ' Whether Editar is enabled is decided later by HabilitaItensMenuLista, using
            ' mPermEditar.
            dtgVeiculos.getItemMenu("mnuPRLObjEditar").SetaPermissao(mPermEditar)
            'Criação das propriedades para pesquisa por lista.
            mPropLista = New SELTETOR.CdvVeiculoSoapWS.propLista
            ' Offset starts at 0; after each non-empty page Localizar adds tamanho to inicio, so
            ' the second page starts at 50 and the third at 100.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0
            Dim ordenacao As New SELTETOR.CdvVeiculoSoapWS.ordem
            ordenacao.propriedade = "txtPlaca"
            ordenacao.asc = True
            ' A single sort key: plate, ascending.
            mPropLista.ordem = New SELTETOR.CdvVeiculoSoapWS.ordem() {ordenacao}
        Catch UEx As Exception
            ' Errors go to the shared handler instead of stopping the form from being built.
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    ''' <summary>
    ''' bMais False starts a new search from offset 0 on an empty grid; True appends the next page
    ''' from the offset left by the previous call.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim oEDLocalizar As New SELTETOR.CdvVeiculoSoapWS.veiculoED
            ' A new vehicle service client is created for each search.
            Dim mVeiculoRN As SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient))

            'Verifica se não é FALSE
            If Not bMais Then
                If dtgVeiculos.ContaItens > 0 Then
                    dtgVeiculos.ListClear()
                End If
                ' Resetting here makes the same criteria return page one again.
                mPropLista.inicio = 0
            End If
            Dim sCriterio As New System.Text.StringBuilder
            'Verifica se a placa possui 7 caracteres e caso não possua
            'verifica se a placa é antiga.
            If cbVeiculoPlaca.Text.Trim.Length = 7 Or SELTETOR.CCdvGen.VerificaFormatoPlacaAntiga(cbVeiculoPlaca.Text) Then
                'Verifica se a placa não possui a quantidade minima, caso não possuir ela é ignorada
                oEDLocalizar.txtPlaca = cbVeiculoPlaca.Text.Trim
                ' Each filter that is used also adds a labelled line to the criteria text shown in
                ' the grid's criteria bar.
                sCriterio.Append("Placa: ")
                sCriterio.Append(cbVeiculoPlaca.Text.Trim)
                sCriterio.AppendLine()
            End If
            'Verifica o chassi, caso está entre 1 e 20, ele não será ignorado.
            If cbVeiculoChassi.Text.Trim.Length > 0 And cbVeiculoChassi.Text.Trim.Length <= 20 Then
                ' Chassis text longer than 20 characters is left out of both the query and the
                ' criteria text.
                oEDLocalizar.txtChassi = cbVeiculoChassi.Text.Trim
                sCriterio.Append("Chassi: ")
                sCriterio.Append(cbVeiculoChassi.Text.Trim)
                sCriterio.AppendLine()
            End If
            'Verifica o Observação, caso ele não for Vazio, não será ignorado.
            If Not String.IsNullOrEmpty(txtObservacao.Text.Trim) Then
                oEDLocalizar.txtObs = txtObservacao.Text.Trim
                sCriterio.Append("Observação: ")
                sCriterio.Append(txtObservacao.Text.Trim)
                sCriterio.AppendLine()
            End If

            'Colocando o string builder com todos os parâmetros nas informações do prdatagrid.
            dtgVeiculos.BarraCriteriosInfoMsg = sCriterio.ToString

            ' The shared paging state travels with the filter, so the service receives the current
            ' offset, page size and sort.
            oEDLocalizar.propLista = mPropLista
            Dim oEDReturn() As SELTETOR.CdvVeiculoSoapWS.veiculoED = mVeiculoRN.lista(oEDLocalizar)
            If Not oEDReturn Is Nothing AndAlso oEDReturn.Length > 0 Then
                dtgVeiculos.AddElemento(oEDReturn)
                dtgVeiculos.AjustaTamanhoColunas()
                'Incrementa a pesquisa
                mPropLista.inicio += mPropLista.tamanho
                ' A full page means more rows may exist: 50 returned keeps the more-button
                ' enabled, 23 returned disables it.
                dtgVeiculos.BotaoRodapeEnabled = (mPropLista.tamanho = oEDReturn.Length)
            Else
                ' The message appears only for a new search; an empty further page just disables
                ' the button.
                If Not bMais Then
                    'Caso contrário exibe a mensagem de não existir veiculo-
                    SELTETOR.CCdvGen.Aviso("Nenhum veículo encontrado.", "Pesquisar Veículo", MsgBoxStyle.OkOnly)
                End If
                dtgVeiculos.BotaoRodapeEnabled = False
            End If
        Catch GEx As Exception
            NorteNix.Util.FunGen.TrataErro(GEx)
        End Try
    End Sub

    Private Sub Detalhes()
        Try
            If Not dtgVeiculos.ItemEDSelecionado Is Nothing Then
                ' The field keeps the form reference so its AtualizarLista event reaches this
                ' list.
                mFrmVeiculo = New FrmVeiculo(SELTETOR.tpAcaoTela.detalhe, dtgVeiculos.ItemEDSelecionado)
                NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)
            End If
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub Editar()
        Try
            If Not dtgVeiculos.ItemEDSelecionado Is Nothing Then
                mFrmVeiculo = New FrmVeiculo(SELTETOR.tpAcaoTela.alterar, dtgVeiculos.ItemEDSelecionado)
                NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)
            End If
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub Novo()
        ' New mode passes no record.
        mFrmVeiculo = New FrmVeiculo(SELTETOR.tpAcaoTela.novo, Nothing)
        NorteNix.Util.FunGen.ShowForm(mFrmVeiculo, False)
    End Sub

    ''' <summary>
    ''' After the vehicle form reports a change, the grid is cleared and the search reruns from the
    ''' first page with the current field values.
    ''' </summary>
    Private Sub FrmVeiculoLista_AtualizarLista() Handles mFrmVeiculo.AtualizarLista
        dtgVeiculos.ListClear()
        dtgVeiculos_BotaoLocalizarEnvia(Me, Nothing)
    End Sub

    Private Sub dtgVeiculos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgVeiculos.BotaoLimparClick
        Try
            If dtgVeiculos.ContaItens > 0 Then
                dtgVeiculos.ListClear()
            End If
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' Tells the grid not to run its own clearing, since the list and search fields were
            ' already reset above.
            e.bCancelaLimpezaAutomatica = True
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub dtgVeiculos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the first invoice item found for the row last filled in the codCredenciado column;
    ''' nfEntrada reads it, so that column must be filled first for the same row.
    ''' </summary>
    Dim notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
    Private Sub dtgVeiculos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgVeiculos.CellAddValue
        Try
            ' The grid hands over the row's vehicle object, from which each computed column is
            ' built.
            Dim veiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED = e.ObjetoED
            Select Case e.ColunaED.Name
                Case "marcaModeloVeiculo"
                    ' Shown as brand/model.
                    e.ValorCelula = veiculoED.modelo.marcaED.nomeMarca & "/" & veiculoED.modelo.nomeModelo
                Case "AutCalmetec"
                    e.ValorCelula = IIf(veiculoED.indAutorizadoCalmetec = "S", "Sim", "Não")
                Case "RestMotor/Caixa"
                    e.ValorCelula = IIf(veiculoED.indRestricaoMotor = "S", "Sim", "Não")
                Case "codCredenciado"
                    ' Cleared before each lookup so a vehicle without invoice items does not show
                    ' the previous row's invoice.
                    notaFiscalItemED = Nothing
                    Dim mvNotaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED() = Nothing
                    Dim mNotaFiscalItemED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED
                    mNotaFiscalItemED.veiculo = New SELTETOR.CdvNotaFiscalSoapWS.veiculoED
                    mNotaFiscalItemED.veiculo.nroIntVeiculoSpecified = True
                    mNotaFiscalItemED.veiculo.nroIntVeiculo = veiculoED.nroIntVeiculo
                    ' Asks for invoice items of type 1 for this vehicle; the Specified flags make
                    ' the SOAP client send the values that were set.
                    mNotaFiscalItemED.codTipoItem = 1
                    mNotaFiscalItemED.codTipoItemSpecified = True
                    mvNotaFiscalItemED = mNotaFiscalRN.listaNotaFiscalItem(mNotaFiscalItemED)
                    If Not mvNotaFiscalItemED Is Nothing AndAlso mvNotaFiscalItemED.Length > 0 Then
                        ' Only the first item returned is used.
                        notaFiscalItemED = mvNotaFiscalItemED(0)
                    End If
                    If Not notaFiscalItemED Is Nothing Then
                        e.ValorCelula = notaFiscalItemED.notaFiscalCompra.codCredenciado
                    End If
                Case "nfEntrada"
                    If Not notaFiscalItemED Is Nothing Then
                        ' Shown as informed number / number / series from the purchase invoice.
                        e.ValorCelula = notaFiscalItemED.notaFiscalCompra.nroNumeroInformadoCdv & "/" & _
                        notaFiscalItemED.notaFiscalCompra.nroNumero & "/" & notaFiscalItemED.notaFiscalCompra.nroSerie
                    End If
            End Select
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub dtgVeiculos_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.HabilitaItensMenuLista
        Try
            ' Detalhes needs exactly one selected row with an object behind it.
            dtgVeiculos.getItemMenu("mnuPRLObjDetalhes").Enabled = dtgVeiculos.ContaItensSelecionados = 1 AndAlso (Not dtgVeiculos.ItemEDSelecionado Is Nothing)
            ' Editar additionally needs the alter permission.
            dtgVeiculos.getItemMenu("mnuPRLObjEditar").Enabled = dtgVeiculos.ContaItensSelecionados = 1 AndAlso (Not dtgVeiculos.ItemEDSelecionado Is Nothing) AndAlso mPermEditar.Autorizado
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub dtgVeiculos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgVeiculos.ItemMenuClicado
        Try
            Select Case e.sToolName
                Case "mnuPRLObjDetalhes"
                    Detalhes()
                Case "mnuPRLObjNovo"
                    ' Permission is checked again at click time, not only through the menu's
                    ' enabled state.
                    If mPermIncluir.Autorizado Then
                        Novo()
                    End If
                Case "mnuPRLObjEditar"
                    If mPermEditar.Autorizado Then
                        Editar()
                    End If
            End Select
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub FrmVeiculoLista_componenteAtualizado() Handles oFormEditar.componenteAtualizado
        Try
            dtgVeiculos.ListClear()
            ' Reruns the search from the first page after an edit is reported.
            Localizar(False)
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub

    Private Sub dtgVeiculos_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoMaisClick
        Try
            ' Appends the next page from the stored offset without clearing the grid.
            Localizar(True)
        Catch UEx As Exception
            NorteNix.Util.FunGen.TrataErro(UEx)
        End Try
    End Sub
End Class
