''' <summary>
''' Stock entry of unusable items (Inservível) against one purchase invoice: the invoice is found in
''' CdvTVGNFSearch, then vehicle type, component and quantity are given, and salvarInservivel records
''' the entry.
''' </summary>
Public Class frmEstoqueEntradaInserviveis

    Public Sub New()

        InitializeComponent()

        Try
            ' Only active vehicle types are offered.
            montaComboTipoVeiculo(Me.cbTipoVeiculo, True, SELTETOR.tpSituacao.Ativo)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The component list depends on the vehicle type, so it is rebuilt on every change.
    ''' </summary>
    Private Sub cbTipoVeiculo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoVeiculo.SelectedValueChanged
        Try
            ' The component list is cleared first, so an old vehicle type's components never stay
            ' after a change.
            Me.cbComponente.Clear()
            Dim codTipoVeiculo As Long = obtemValorComboDigitado(Me.cbTipoVeiculo)
            ' Only a positive code rebuilds the list. An empty or unknown type leaves the
            ' component combo empty.
            If codTipoVeiculo > 0 Then
                montaComboComponente(Me.cbComponente, New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = codTipoVeiculo}, True, SELTETOR.tpSituacao.Ativo, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Me.prValidacoes.Clear()

            ' All three checks run before leaving, so each missing field is marked.
            If Not CdvTVGNFSearch.NotaFiscalLocalizada Then
                Me.prValidacoes.SetError(Me.CdvTVGNFSearch, "Informe a Nota Fiscal.")
            End If
            If obtemValorComboDigitado(Me.cbComponente) <= 0 Then
                Me.prValidacoes.SetError(Me.cbComponente, "Informe o Componente.")
            End If
            If Me.txtQuantidade.Valor <= 0 Then
                Me.prValidacoes.SetError(Me.txtQuantidade, "Informe a Quantidade.")
            End If
            If Me.prValidacoes.Count > 0 Then
                ' Focus moves to the first control with an error.
                Me.prValidacoes.Focus(Me.prValidacoes.ControlName(0))
                Exit Sub
            End If

            ' The invoice found by the search control is read once and its data copied into the
            ' stock service's own types.
            Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED = Me.CdvTVGNFSearch.NotaFiscalED
            Dim estoqueEntradaED As New SELTETOR.CdvEstoqueWS.estoqueEntradaED
            With estoqueEntradaED
                .codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                ' Only the credenciado, the key and the emission date of the invoice are copied,
                ' each value field with its Specified flag set.
                .notaFiscalEntrada = New SELTETOR.CdvEstoqueWS.notaFiscalED With {.codCredenciado = notaFiscalED.codCredenciado, _
                    .nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = notaFiscalED.nroIntNotaFiscal, _
                    .dthEmissaoSpecified = True, .dthEmissao = notaFiscalED.dthEmissao}
                .componente = New SELTETOR.CdvEstoqueWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = obtemValorComboDigitado(Me.cbComponente)}
                .qtdInformadaSpecified = True
                .qtdInformada = Me.txtQuantidade.Valor
                .codSitPecaEstoqueSpecified = True
                ' The stock situation and the entry screen type both mark this entry as
                ' Inservível.
                .codSitPecaEstoque = SELTETOR.tpCodSitPecaEstoque.Inservivel
                .tpTelaCadastroSpecified = True
                .tpTelaCadastro = SELTETOR.tpEntradaEstoque.Inservivel
                .txtObs = Me.txtObs.Text.Trim
                .dthInclusaoSpecified = True
                ' The inclusion time comes from this machine's clock.
                .dthInclusao = Now
                .tpSituacao = "A"
            End With

            ' A new stock service client is created on each save.
            Dim estoqueRN As SELTETOR.CdvEstoqueWS.CdvEstoqueRNImplClient = CreateObjWebService(GetType(SELTETOR.CdvEstoqueWS.CdvEstoqueRNImplClient))
            ' On False nothing is shown and every field keeps its value.
            If estoqueRN.salvarInservivel(estoqueEntradaED) Then
                MsgBox("Inservível incluído com sucesso.", MsgBoxStyle.Information)
                ' The invoice and the vehicle type stay, so the next item of the same invoice is quick.
                Me.cbComponente.SelectedIndex = -1
                Me.txtQuantidade.Text = ""
                Me.txtObs.Text = ""
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
