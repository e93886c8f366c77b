Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS

''' <summary>
''' Stock entry opened by FrmEstoqueEntradaLista: Edicao lets the quantity and the notes be changed
''' (alteraEstoqueEntrada, then estoqueEntradaAtualizado); any other action shows it read-only.
''' </summary>
Public Class FrmEstoqueEntrada

    ''' <summary>
    ''' One service client per form instance; the constructor's lookup and the OK handler's update
    ''' both go through it.
    ''' </summary>
    Private mEstoqueRN As EstoqueSoapClient = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
    Private mEstoqueEntradaED As estoqueEntradaED
    Private mTpTela As tpAcaoTela

    Public Event estoqueEntradaAtualizado()

    ''' <param name="owner">The list that opened the form; the list itself handles the event.</param>
    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal estoqueEntradaED As estoqueEntradaED, ByVal owner As System.Windows.Forms.Form)
        InitializeComponent()
        Try
            mTpTela = tpTela
            ' Only the key of the passed object is used. The record is reloaded from the service,
            ' and its Specified flag is set so that the key is actually serialized into the query.
            mEstoqueEntradaED = mEstoqueRN.consultaEstoqueEntrada(New estoqueEntradaED With {.nroIntEstoqueEntrada = estoqueEntradaED.nroIntEstoqueEntrada, .nroIntEstoqueEntradaSpecified = True})

            With mEstoqueEntradaED
                txtCredenciado.Text = .codCredenciado
                If .notaFiscalEntrada IsNot Nothing Then
                    ' Shown as informed number, then number and series. For example, informed 123,
                    ' number 456 and series 1 give "123 - 456/1".
                    txtNotaFiscal.Text = .notaFiscalEntrada.nroNumeroInformadoCdv & " - " & .notaFiscalEntrada.nroNumero & "/" & .notaFiscalEntrada.nroSerie
                End If
                If .veiculo IsNot Nothing Then
                    txtVeiculo.Text = .veiculo.txtPlaca & " / " & .veiculo.txtChassi
                End If
                If .modelo IsNot Nothing Then
                    txtMarcaModelo.Text = IIf(.modelo.marcaED Is Nothing, "", .modelo.marcaED.nomeMarca & "/") & .modelo.nomeModelo
                End If
                ' The model year is appended after brand and model. For example, brand Fiat, model
                ' Uno and year 2010 give "Fiat/Uno/2010". A year of 0 or less is left out.
                If .modeloAno IsNot Nothing AndAlso .modeloAno.ano > 0 Then txtMarcaModelo.Text &= "/" & .modeloAno.ano
                If .componente IsNot Nothing Then txtComponente.Text = .componente.nomeComponente
                txtAcoplado.Text = CCdvGen.BuscaDescricaoSimNao(.indAcoplada)
                ' The situation code is converted to Integer before the description lookup.
                txtSituacaoPeca.Text = CCdvGen.BuscaDescricaoSituacaoPeca(CInt(.codSitPecaEstoque))
                txtQuantidade.Text = .qtdInformada.ToString
                txtObs.Text = .txtObs
            End With

            ' Only Edicao gives an editable title. Every other action takes the read-only path
            ' through SetaFormDetalhes.
            If mTpTela = tpAcaoTela.Edicao Then
                Me.Text = String.Format("Editar Estoque Entrada [{0}]", mEstoqueEntradaED.nroIntEstoqueEntrada)
            Else
                Me.Text = String.Format("Detalhes Estoque Entrada [{0}]", mEstoqueEntradaED.nroIntEstoqueEntrada)
                CCdvGen.SetaFormDetalhes(Me, True)
            End If
        Catch ex As Exception
            ' A failure anywhere above, including the service lookup, is reported here. The form
            ' is still constructed, with whatever fields were filled before the error.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            prValidacao.Clear()
            ' IsNumeric runs first and OrElse short-circuits, so CLng never sees non-numeric text.
            ' "abc", "0" and "-3" are all rejected and nothing is sent.
            If Not IsNumeric(txtQuantidade.Text.Trim) OrElse CLng(txtQuantidade.Text.Trim) <= 0 Then
                prValidacao.SetError(txtQuantidade, "Campo 'Quantidade' deve ser maior que zero.")
                Exit Sub
            End If

            mEstoqueEntradaED.qtdInformada = CLng(txtQuantidade.Text.Trim)
            ' Without this flag the SOAP serializer leaves the quantity out of the update.
            mEstoqueEntradaED.qtdInformadaSpecified = True
            mEstoqueEntradaED.txtObs = txtObs.Text.Trim
            ' The held record is replaced by the one the service returns.
            mEstoqueEntradaED = mEstoqueRN.alteraEstoqueEntrada(mEstoqueEntradaED)

            CCdvGen.Aviso("Alteração efetuada com sucesso!", "Confirmação de operação", MsgBoxStyle.OkOnly)
            ' The event is raised only after a successful save. On an exception the form stays
            ' open with the user's input.
            RaiseEvent estoqueEntradaAtualizado()
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
