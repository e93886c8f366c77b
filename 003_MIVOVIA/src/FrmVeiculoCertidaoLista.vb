' A form that lists vehicles with their write-off certificate status, fetched one page at a time
' from the vehicle SOAP service, and lets the user link or correct a certificate for one selected
' vehicle. The constructor prepares the shared paging object mPropLista (50 rows from offset 0,
' ordered by txtPlaca ascending) and sets up the credenciado filter, which depends on whether a
' CDV user is logged in. Localizar turns the filter controls into a veiculoPesqED, calls
' listaVeiculoCertidao and appends the rows. It then advances mPropLista.inicio so the footer
' button can load the next page. Vincular opens FrmCertidaoBaixa, saves the result with altera and
' reloads the list from the first page.
Imports SELTETOR

Public Class FrmVeiculoCertidaoLista
#Region "Constructor"

    Public Sub New()

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()
        ' Any failure while reading permissions or building the filters is passed to TrataErro, so
        ' construction still completes.
        Try
            'Verificando Permissão de Usuário
            mPermEditar = CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "ALTERAR")

            dtgVeiculos.getItemMenu("mnuCertidao").SetaPermissao(mPermEditar)

            ' The item stays disabled after its permission is set; only HabilitaItensMenuLista
            ' enables it once a single row is selected.
            dtgVeiculos.getItemMenu("mnuCertidao").Enabled = False

            ' This paging object is shared by every Localizar call. Tamanho 50 is both the page
            ' size and the count that decides whether another page may exist.
            mPropLista = New CdvVeiculoSoapWS.propLista
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            ' Dim aOrdem(0) creates a one-element array, so the only sort key is plate ascending.
            Dim aOrdem(0) As CdvVeiculoSoapWS.ordem
            Dim oOrdem As New CdvVeiculoSoapWS.ordem
            oOrdem.propriedade = "txtPlaca"
            oOrdem.asc = True
            aOrdem(0) = oOrdem

            mPropLista.ordem = aOrdem
            ' A logged-in CDV user gets no credenciado filter: the panel moves up, the combo and
            ' column are hidden, and Localizar takes the code from the session instead.
            If CCdvGen.CDVLogado Then
                pnlFiltros.Top = pnlCredenciado.Top
                dtgVeiculos.BarraCriteriosAltura = pnlFiltros.Height + pnlFiltros.Top
                pnlCredenciado.Visible = False
                cbCredenciado.Enabled = False
                cbCredenciado.Visible = False

                dtgVeiculos.Colunas("codCredenciado").Visible = False
            Else
                ' Otherwise the combo lists active credenciados, and Localizar refuses to query
                ' until one is chosen.
                CCdvGen.montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region
#Region "Atributos"
    Private WithEvents oFormEditar As FrmComponenteEditar
    Private mPermIncluir As NorteNix.Servidor.Permissoes.Permissao
    Private mPermEditar As NorteNix.Servidor.Permissoes.Permissao
    Private mPropLista As New CdvVeiculoSoapWS.propLista
    Private WithEvents mFrmVeiculo As FrmVeiculo
    Private mNotaFiscalRN As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
    Private mVeiculoRN As CdvVeiculoSoapWS.VeiculoSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient))
#End Region

#Region "Métodos"
    ''' <summary>
    ''' With bMais False a new search starts from offset 0. With True the next page is fetched from
    ''' the offset left by the previous call.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim mVeiculoED As New CdvVeiculoSoapWS.veiculoPesqED
            If (Not bMais) Then
                If (dtgVeiculos.ContaItens > 0) Then dtgVeiculos.ListClear()
                mPropLista.inicio = 0
            End If
            Dim oSbInfoMsg As New System.Text.StringBuilder
            ' Errors from an earlier search are cleared before validating again.
            prValidacao.Clear()

            If Not CCdvGen.CDVLogado Then
                If String.IsNullOrEmpty(cbCredenciado.Text) Then
                    prValidacao.SetError(cbCredenciado, "Informar código do credenciado")
                    ' Returns without querying; for a new search the grid has already been
                    ' emptied.
                    Exit Sub
                Else
                    mVeiculoED.codCredenciado = cbCredenciado.Text
                End If
            Else
                mVeiculoED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            End If

            ' The plate is sent only if it is exactly 7 characters after trimming or passes the
            ' old-format check; any other text is ignored rather than rejected.
            If ((cbVeiculoPlaca.Text.Trim.Length = 7) Or CCdvGen.VerificaFormatoPlacaAntiga(cbVeiculoPlaca.Text)) Then
                mVeiculoED.txtPlaca = cbVeiculoPlaca.Text.Trim
                With oSbInfoMsg
                    .Append("Placa: ")
                    .Append(cbVeiculoPlaca.Text.Trim)
                    .AppendLine()
                End With
            End If

            ' A chassis of 1 to 20 trimmed characters is sent; a longer one is silently dropped
            ' from the filter.
            If ((cbVeiculoChassi.Text.Trim.Length > 0) And (cbVeiculoChassi.Text.Trim.Length <= 20)) Then
                mVeiculoED.txtChassi = cbVeiculoChassi.Text.Trim
                With oSbInfoMsg
                    .Append("Chassi: ")
                    .Append(cbVeiculoChassi.Text.Trim)
                    .AppendLine()
                End With
            End If

            ' Sim maps to "S" and Não to "N"; when neither is checked, "T" requests every status.
            If rbSim.Checked = True Then
                mVeiculoED.indCertidaoBaixa = "S"
            ElseIf rbNao.Checked = True Then
                mVeiculoED.indCertidaoBaixa = "N"
            Else
                mVeiculoED.indCertidaoBaixa = "T"
            End If

            If Not String.IsNullOrEmpty(txtNumCertidao.Text.Trim()) Then
                mVeiculoED.txtCertidaoBaixa = (txtNumCertidao.Text.Trim())
                With oSbInfoMsg
                    .Append("Certidão Baixa: ")
                    .Append(txtNumCertidao.Text.Trim)
                    .AppendLine()
                End With
            End If

            ' The criteria bar shows only the filters actually sent, one line each.
            dtgVeiculos.BarraCriteriosInfoMsg = oSbInfoMsg.ToString

            mVeiculoED.propLista = mPropLista
            Dim aMarcaModeloRenavamVO() As CdvVeiculoSoapWS.veiculoCertidaoVO = mVeiculoRN.listaVeiculoCertidao(mVeiculoED)
            If ((aMarcaModeloRenavamVO IsNot Nothing) AndAlso (aMarcaModeloRenavamVO.Length > 0)) Then
                dtgVeiculos.AddElemento(aMarcaModeloRenavamVO)
                dtgVeiculos.AjustaTamanhoColunas()

                ' Each non-empty page moves the offset forward by the page size, e.g. 0 to 50
                ' after the first page, so the next bMais call starts at row 50.
                mPropLista.inicio += mPropLista.tamanho

                ' A full page means more rows may exist. For example, 50 rows enables the button
                ' and 37 disables it. If the total is an exact multiple of 50, one more click
                ' returns nothing and disables it without a message.
                If mPropLista.tamanho = aMarcaModeloRenavamVO.Length Then
                    dtgVeiculos.BotaoRodapeEnabled = True
                Else
                    dtgVeiculos.BotaoRodapeEnabled = False
                End If
            Else
                ' The "no vehicle" warning appears only for a new search, not when a further page
                ' comes back empty.
                If (Not bMais) Then SELTETOR.CCdvGen.Aviso("Nenhum veículo encontrado.", "Pesquisar Veículo", MsgBoxStyle.OkOnly)
                dtgVeiculos.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub Vincular()
        Try
            If dtgVeiculos.ItemEDSelecionado IsNot Nothing Then
                ' The dialog is built for the internal number of the selected row and shown only
                ' if it is not already disposed.
                Dim oformCertidaoBaixa As New FrmCertidaoBaixa(CType(dtgVeiculos.ItemEDSelecionado, CdvVeiculoSoapWS.veiculoCertidaoVO).nroIntVeiculo)
                If (Not oformCertidaoBaixa.IsDisposed) Then
                    NorteNix.Util.FunGen.ShowForm(oformCertidaoBaixa, True)
                    ' Only when the dialog reports a certificate is the edited veiculoED saved.
                    ' The list is then reloaded from the first page so the row shows the new
                    ' number.
                    If oformCertidaoBaixa.temCertidao = True Then
                        'gera alterar
                        mVeiculoRN.altera(oformCertidaoBaixa.veiculoED)
                        Localizar(False)
                    End If
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Eventos"
    ''' <summary>
    ''' Refreshes through the same path as the Localizar button.
    ''' </summary>
    Private Sub FrmVeiculoLista_AtualizarLista() Handles mFrmVeiculo.AtualizarLista
        dtgVeiculos.ListClear()
        dtgVeiculos_BotaoLocalizarEnvia(Me, Nothing)
    End Sub
    Private Sub dtgVeiculos_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgVeiculos.BotaoLimparClick
        Try
            If (dtgVeiculos.ContaItens > 0) Then
                dtgVeiculos.ListClear()
            End If
            CCdvGen.ResetaCamposPesquisa(Me.Controls)
            ' The grid's own automatic clearing is cancelled because the grid and the search
            ' fields were already reset here.
            e.bCancelaLimpezaAutomatica = True
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgVeiculos_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the display value of computed columns for each row from its veiculoCertidaoVO.
    ''' </summary>
    Private Sub dtgVeiculos_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgVeiculos.CellAddValue
        Try
            Dim mVeiculoVO As CdvVeiculoSoapWS.veiculoCertidaoVO = e.ObjetoED
            Select Case e.ColunaED.Name
                Case "codCredenciado"
                    ' Shows codCredenciadoAtu whenever it differs from codCredenciado, e.g. 10 and
                    ' 12 show 12; otherwise the shared value is shown.
                    If mVeiculoVO.codCredenciado <> mVeiculoVO.codCredenciadoAtu Then
                        e.ValorCelula = mVeiculoVO.codCredenciadoAtu
                    Else
                        e.ValorCelula = mVeiculoVO.codCredenciado
                    End If
                Case "marcaModeloVeiculo"
                    e.ValorCelula = mVeiculoVO.nomeMarca & "/" & mVeiculoVO.nomeModelo

                Case "AutCalmetec"
                    ' Only "S" shows Sim; any other value, including empty, shows Não.
                    e.ValorCelula = IIf(mVeiculoVO.indAutorizadoCalmetec = "S", "Sim", "Não")

                Case "nfEntrada"
                    ' Builds "informed number/number/series" only when nroNumero is present;
                    ' otherwise the cell keeps its default.
                    If (Not String.IsNullOrEmpty(mVeiculoVO.nroNumero)) Then
                        e.ValorCelula = mVeiculoVO.nroNumeroInformadoCdv & "/" & mVeiculoVO.nroNumero & "/" & mVeiculoVO.nroSerie
                    Else

                    End If
            End Select
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_HabilitaItensMenuLista(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.HabilitaItensMenuLista
        Try
            ' mnuVincular is offered only when exactly one row is selected and that vehicle has no
            ' write-off certificate number yet; mnuCertidao, which also corrects a number already
            ' linked, needs exactly one selected row.
            If (dtgVeiculos.ContaItensSelecionados = 1 AndAlso dtgVeiculos.ItemEDSelecionado IsNot Nothing AndAlso String.IsNullOrEmpty(CType(dtgVeiculos.ItemEDSelecionado, CdvVeiculoSoapWS.veiculoCertidaoVO).txtCertidaoBaixa)) Then
                dtgVeiculos.getItemMenu("mnuVincular").Enabled = True
                dtgVeiculos.getItemMenu("mnuCertidao").Enabled = True

            Else
                dtgVeiculos.getItemMenu("mnuVincular").Enabled = False
                dtgVeiculos.getItemMenu("mnuCertidao").Enabled = dtgVeiculos.ContaItensSelecionados = 1 AndAlso dtgVeiculos.ItemEDSelecionado IsNot Nothing

            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgVeiculos.ItemMenuClicado
        Try
            Select Case e.sToolName

                ' A click on this item runs Vincular for the selected row.
                Case "mnuCertidao"
                    Vincular()
            End Select
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After an edited component is saved, the list is rebuilt from the first page.
    ''' </summary>
    Private Sub FrmVeiculoLista_componenteAtualizado() Handles oFormEditar.componenteAtualizado
        Try
            dtgVeiculos.ListClear()
            Localizar(False)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub dtgVeiculos_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgVeiculos.BotaoMaisClick
        Try
            ' Fetches the next page with the current offset and the same filters.
            Localizar(True)
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Choosing Sim clears and shows the certificate number field, the only status where it can be
    ''' filled in.
    ''' </summary>
    Private Sub rbSim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSim.CheckedChanged
        txtNumCertidao.Text = String.Empty
        txtNumCertidao.Visible = True
    End Sub

    Private Sub rbNao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNao.CheckedChanged, rbTodos.CheckedChanged
        txtNumCertidao.Text = String.Empty
        txtNumCertidao.Visible = False
    End Sub

End Class
