Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS

''' <summary>
''' Support sheets for the stock entry of a purchase invoice: one RelApoioEstoque per invoice
''' item, with the rows to tick and, as parameters, the invoice, the dealer, the item and the code
''' of its barcode (CCdvGen.RelApoioGeraCodBarras). By scrap vehicle (this form) each sheet lists
''' the part tree of the vehicle's type; by component (FrmRelApoioEstoque) one numbered row per
''' unit on the invoice.
''' </summary>
Public Class FrmRelApoio

    ''' <summary>
    ''' Set once by the constructor. It chooses the service call and the row layout of each sheet,
    ''' and it is also sent in the request and used for the barcode.
    ''' </summary>
    Private mTipoRelatorio As tpRelatorioApoio

    ''' <summary>
    ''' The parameterless form is the by-scrap variant. FrmRelApoioEstoque reaches the protected
    ''' constructor with PorComponente.
    ''' </summary>
    Public Sub New()
        Me.New(tpRelatorioApoio.PorSucata)
    End Sub

    Protected Sub New(ByVal tipoRelatorio As tpRelatorioApoio)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        mTipoRelatorio = tipoRelatorio
        Try
            CCdvGen.montaComboCredenciado(cbCredenciado, True, tpSituacao.NaoDefinido)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Both checks always run, so a missing dealer and a missing invoice are flagged together. The
    ''' result is True only when no error was set; after an exception it is the default False.
    ''' </summary>
    Private Function Valida() As Boolean
        Try
            prValidacao.Clear()

            If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                prValidacao.SetError(cbCredenciado, "Obrigatório informar o Credenciado.")
            End If
            If String.IsNullOrEmpty(txtNotaFiscal.Text.Trim) Then
                prValidacao.SetError(txtNotaFiscal, "Obrigatório informar a Nota Fiscal.")
            End If

            Return prValidacao.Count = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            If Valida() Then

                Dim relatorioApoio As New relatorioApoioVO
                relatorioApoio.codCredenciado = cbCredenciado.Value
                relatorioApoio.nroInformadoCdv = txtNotaFiscal.Text.Trim
                relatorioApoio.tipoRelatorio = mTipoRelatorio
                ' Without the Specified flag the enum value would be left out of the SOAP request.
                relatorioApoio.tipoRelatorioSpecified = True

                Dim notaFiscalRN As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
                Dim listaRetorno As relatorioApoioVO()
                If mTipoRelatorio = tpRelatorioApoio.PorSucata Then
                    listaRetorno = notaFiscalRN.gerarRelatorioApoioSucata(relatorioApoio)
                Else
                    listaRetorno = notaFiscalRN.gerarRelatorioApoioComponente(relatorioApoio)
                End If

                If listaRetorno Is Nothing OrElse listaRetorno.Length = 0 Then
                    CCdvGen.Aviso("Não há itens para a nota fiscal informada.", Me.Text, MsgBoxStyle.OkOnly)
                    Exit Sub
                End If

                ' Each returned item gets its own report and its own preview window, so an invoice
                ' with three items opens three previews.
                For Each item As relatorioApoioVO In listaRetorno
                    Dim listaED As List(Of RelApoioED)
                    Dim sDescricao As String
                    If mTipoRelatorio = tpRelatorioApoio.PorSucata Then
                        listaED = RelApoioED.MontaListaRelEDs(New CdvTipoVeiculoSoapWS.tipoVeiculoED With {.codTipoVeiculo = item.codTipoVeiculo, .codTipoVeiculoSpecified = True})
                        ' The plate is preferred and the chassis is used only when the plate is
                        ' empty, giving "plate - brand/model - year".
                        sDescricao = IIf(String.IsNullOrEmpty(item.txtPlaca), item.txtChassi, item.txtPlaca) & " - " & item.nomeMarca & "/" & item.nomeModelo & " - " & item.ano
                    Else
                        ' A header row, then one numbered row per unit.
                        listaED = RelApoioED.MontaListaRelEDs(CInt(item.qtdInformada))
                        ' Row 0 keeps the plain name at level -1 as the header. Rows 1 to Count-1
                        ' become "name 1", "name 2" and so on at level 1, so a list of 4 rows
                        ' yields a header and three units. With a single row the loop does not
                        ' run.
                        listaED(0).PecaNomeReduzido = item.nomeReduzido
                        listaED(0).NivelHierarquico = -1
                        For i As Integer = 1 To listaED.Count - 1
                            listaED(i).PecaNomeReduzido = item.nomeReduzido & " " & i
                            listaED(i).NivelHierarquico = 1
                        Next
                        sDescricao = item.nomeReduzido
                    End If

                    ' When no rows are built for an item, that item gets no sheet and the loop
                    ' moves on to the next one.
                    If Not listaED Is Nothing Then
                        Dim dataSet As New ApoioEstoqueDS
                        For Each ed As RelApoioED In listaED
                            ' The values are passed by position, so their order must match the
                            ' column order of the ApoioEstoque table.
                            dataSet.ApoioEstoque.Rows.Add(ed.NomeGrupoAba, ed.AceitaAvulsoAcoplado, ed.NivelHierarquico, ed.PecaNomeReduzido, ed.QuantidadeMaximaPermitida, ed.indDiversa, ed.indConjunto)
                        Next
                        Dim relatorio As New RelApoioEstoque
                        relatorio.SetDataSource(dataSet)
                        relatorio.SetParameterValue("notaFiscal", relatorioApoio.nroInformadoCdv)
                        relatorio.SetParameterValue("credenciado", cbCredenciado.Text)
                        relatorio.SetParameterValue("descricao", sDescricao)
                        ' The barcode code combines the report type with this item's invoice-item
                        ' number and component number, so each sheet of the same invoice gets a
                        ' different code.
                        relatorio.SetParameterValue("codigoBarras", CCdvGen.RelApoioGeraCodBarras(mTipoRelatorio, item.nroIntNotaFiscalItem, item.nroIntComponente))
                        PreviewRPT(relatorio, Me.Text)
                    End If
                Next

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
