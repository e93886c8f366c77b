' The grid's search button calls Localizar, which checks that the two dates come as a pair, builds
' a pesquisaIntegracaoNotasFiscaisVO from the CNPJ and the optional period, asks
' listaUltimaNotaCredenciados for the list and loads the grid. The Detalhes menu item opens the
' selected row in FrmNotaFiscalDetalhes.
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS

''' <summary>
''' Invoices the dealers sent through the NF-e integration (listaUltimaNotaCredenciados): with a
''' period, those of the period; without one, the last invoice of each dealer. The CNPJ narrows
''' the list. Detalhes opens FrmNotaFiscalDetalhes.
''' </summary>
Public Class FrmIntegracaoNotasFiscais

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Localizar()
        Try
            prValidacao.Clear()

            ' A period is used only when both dates parse. If exactly one does, the error goes on
            ' the other box: with a start date and an empty end, bPeriodo is True, so txtDtFim is
            ' marked and no search is made.
            Dim bPeriodo As Boolean = IsDate(txtDtInicio.TextMask)
            If bPeriodo <> IsDate(txtDtFim.TextMask) Then
                prValidacao.SetError(IIf(bPeriodo, txtDtFim, txtDtInicio), "Informe Data Início e Data Fim.")
                Exit Sub
            End If

            ' The grid is emptied before the call, so a failed or empty search leaves no old rows
            ' behind.
            dtgNotasFiscais.ListClear()

            Dim pesquisa As New pesquisaIntegracaoNotasFiscaisVO
            pesquisa.cnpj = txtCnpj.Text.Trim
            ' The Specified flags are what make the serialized request carry the dates; without
            ' them the period fields are left out.
            If bPeriodo Then
                pesquisa.dataPeriodoIni = CDate(txtDtInicio.TextMask)
                pesquisa.dataPeriodoIniSpecified = True
                pesquisa.dataPeriodoFim = CDate(txtDtFim.TextMask)
                pesquisa.dataPeriodoFimSpecified = True
            End If

            Dim notaFiscalRN As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
            Dim lista As integracaoNotaFiscalVO() = notaFiscalRN.listaUltimaNotaCredenciados(pesquisa, bPeriodo)

            ' A Nothing answer and an empty array both lead to the notice.
            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgNotasFiscais.AddElemento(lista)
                dtgNotasFiscais.AjustaTamanhoColunas()
            Else
                CCdvGen.Aviso("Nenhum registro encontrado.", Me.Text, MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgNotasFiscais_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgNotasFiscais.BotaoLocalizarEnvia
        Localizar()
    End Sub

    Private Sub dtgNotasFiscais_ItemMenuClicado(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgNotasFiscais.ItemMenuClicado
        Try
            ' Acts only on this menu item and only when a row is selected, opening it in Consulta
            ' mode.
            If e.sToolName = "mnuPRLObjDetalhes" AndAlso dtgNotasFiscais.ItemEDSelecionado IsNot Nothing Then
                ShowForm(New FrmNotaFiscalDetalhes(tpAcaoTela.Consulta, dtgNotasFiscais.ItemEDSelecionado), False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
