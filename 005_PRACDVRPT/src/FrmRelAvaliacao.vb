Imports SELTETOR

''' <summary>
''' Stock evaluation report (laudo) of a purchase invoice or of a scrap vehicle, from the rows
''' RelAvaliacaoED builds, shown through RelAvaliacaoNotaFiscal.
''' </summary>
Public Class FrmRelAvaliacao

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' RelAvaliacaoED takes a logged dealer's own stock, so the laudo is of that dealer.
            CCdvGen.montaComboCredenciado(cbCredenciado, Not CCdvGen.CDVLogado, tpSituacao.NaoDefinido)
            ' For a logged dealer the combo is fixed to the session's client and locked, so only
            ' that dealer's laudo can be requested.
            If CCdvGen.CDVLogado Then cbCredenciado.Value = NorteNix.Servidor.FunServ.getMTM.Cliente : cbCredenciado.Enabled = False
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub rbNotaFiscal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNotaFiscal.CheckedChanged
        ' Only the input of the chosen mode stays editable: the invoice search for an invoice, the
        ' plate otherwise.
        CdvNotaFiscalPesquisa.Enabled = rbNotaFiscal.Checked
        txtPlaca.Enabled = Not rbNotaFiscal.Checked
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            prValidacao.Clear()

            ' The ElseIf chain reports only the first failure found, checking the dealer first,
            ' then the invoice, then the plate.
            If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                prValidacao.SetError(cbCredenciado, "Obrigatório informar o Credenciado.")
            ElseIf rbNotaFiscal.Checked And Not CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                prValidacao.SetError(CdvNotaFiscalPesquisa, "Obrigatório localizar a Nota Fiscal.")
            ElseIf rbSucata.Checked And String.IsNullOrEmpty(txtPlaca.Text.Trim) Then
                prValidacao.SetError(txtPlaca, "Obrigatório informar a Placa.")
            End If
            If prValidacao.Count > 0 Then Exit Sub

            ' The stock queries of RelAvaliacaoED read the dealer from here when no CDV is logged.
            CdvPropriedades.CdvSelecionado = cbCredenciado.Text

            ' The report is created before the branch so that each branch sets the same four nota
            ' parameters. The scrap branch sets them to empty strings so that every parameter
            ' still gets a value.
            Dim relatorio As New RelAvaliacaoNotaFiscal
            Dim lista As List(Of RelAvaliacaoED)

            If rbNotaFiscal.Checked Then
                Dim notaFiscal As CdvNotaFiscalSoapWS.notaFiscalED = CdvNotaFiscalPesquisa.NotaFiscalED
                ' An invoice linked to an NF-e key has its stock queried as a linked invoice.
                lista = RelAvaliacaoED.NovoRelatorioNotaFiscal(notaFiscal.nroIntNotaFiscal, Not String.IsNullOrEmpty(notaFiscal.nroChaveAcessoNFeVinculada))
                relatorio.SetParameterValue("tpRelatorio", "NotaFiscal")
                relatorio.SetParameterValue("notaCodigo", notaFiscal.nroNumeroInformadoCdv)
                relatorio.SetParameterValue("notaSerie", notaFiscal.nroSerie)
                relatorio.SetParameterValue("notaNumero", notaFiscal.nroNumero)
                ' The CPF/CNPJ of the linked person is used when one is attached, and otherwise
                ' the number stored on the invoice itself.
                relatorio.SetParameterValue("notaCPFCNPJ", IIf(notaFiscal.pessoa Is Nothing, notaFiscal.nroCnpjcpf, notaFiscal.pessoa.nroCnpjcpf))
            Else
                Dim veiculoRN As CdvVeiculoSoapWS.VeiculoSoapClient = CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient))
                Dim veiculoED As New CdvVeiculoSoapWS.veiculoED
                veiculoED.txtPlaca = txtPlaca.Text.Trim
                ' The page of inicio 0 and tamanho 1 asks for at most one vehicle, and only
                ' veiculos(0) is used below.
                veiculoED.propLista = New CdvVeiculoSoapWS.propLista : veiculoED.propLista.inicio = 0 : veiculoED.propLista.tamanho = 1
                Dim veiculos() As CdvVeiculoSoapWS.veiculoED = veiculoRN.lista(veiculoED)
                If veiculos Is Nothing OrElse veiculos.Length = 0 Then
                    CCdvGen.Aviso("Sucata não encontrada para a placa informada.", Me.Text, MsgBoxStyle.OkOnly)
                    Exit Sub
                End If
                Dim sMatriculaAprovador As String = String.Empty
                ' sMatriculaAprovador starts empty and is not read again after this call.
                lista = RelAvaliacaoED.NovoRelatorioSucata(veiculos(0), sMatriculaAprovador)
                relatorio.SetParameterValue("tpRelatorio", "Sucata")
                relatorio.SetParameterValue("notaCodigo", String.Empty)
                relatorio.SetParameterValue("notaSerie", String.Empty)
                relatorio.SetParameterValue("notaNumero", String.Empty)
                relatorio.SetParameterValue("notaCPFCNPJ", String.Empty)
            End If

            ' Nothing means RelAvaliacaoED has already told the user why there is no report.
            If lista Is Nothing Then Exit Sub

            ' The table is built by reflection. Each writable property of RelAvaliacaoED becomes a
            ' column with the same name and type, so the report's field names must match these
            ' property names.
            Dim dataSet As New DataSet("RelAvaliacaoDS")
            Dim tabela As DataTable = dataSet.Tables.Add("RelAvaliacao")
            Dim propriedades = GetType(RelAvaliacaoED).GetProperties().Where(Function(p) p.CanWrite).ToArray()
            For Each propriedade In propriedades
                tabela.Columns.Add(propriedade.Name, propriedade.PropertyType)
            Next
            For Each ed As RelAvaliacaoED In lista
                ' The same propriedades array supplies both the columns and the row values, so
                ' each value lands in the column of its own property.
                tabela.Rows.Add(propriedades.Select(Function(p) p.GetValue(ed, Nothing)).ToArray())
            Next

            relatorio.SetDataSource(dataSet)
            ' The dealer parameter takes the combo's displayed text, and the issuer is the
            ' operator name of the current session.
            relatorio.SetParameterValue("codCredenciado", cbCredenciado.Text)
            relatorio.SetParameterValue("emissorRelatorio", NorteNix.Servidor.FunServ.getMTM.NomeOperador)
            PreviewRPT(relatorio, Me.Text)

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
