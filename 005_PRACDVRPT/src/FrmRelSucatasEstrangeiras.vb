' The constructor fills the dealer combo, and the grid's search button runs Localizar. Localizar
' builds a pesquisaRelSucatasEstrangeirasVO from the fields that are filled, calls
' listaRelatorioSucatasEstrangeiras and loads the grid, or shows a notice when nothing comes back.
Imports SELTETOR
Imports SELTETOR.CdvNotaFiscalSoapWS

''' <summary>
''' Scrap vehicles of foreign origin entered by the dealers (listaRelatorioSucatasEstrangeiras),
''' narrowed by dealer, chassis, entry invoice and period; every field may stay empty.
''' </summary>
Public Class FrmRelSucatasEstrangeiras

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' A failure to fill the combo is reported, but the form still opens.
        Try
            CCdvGen.montaComboCredenciado(cbCredenciado, True, tpSituacao.NaoDefinido)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub Localizar()
        Try
            dtgSucatas.ListClear()

            Dim pesquisa As New pesquisaRelSucatasEstrangeirasVO
            pesquisa.codCredenciado = cbCredenciado.Text.Trim
            pesquisa.chassi = txtChassi.Text.Trim
            ' Non-numeric text makes CLng throw. TrataErro reports the error, no search is made
            ' and the grid stays empty.
            If Not String.IsNullOrEmpty(txtNotaEntrada.Text) Then
                pesquisa.nroNotaEntrada = CLng(txtNotaEntrada.Text)
                pesquisa.nroNotaEntradaSpecified = True
            End If
            ' Each date is sent on its own when it parses; unlike the integration form, a start
            ' date without an end date is accepted.
            If IsDate(txtDtInicio.TextMask) Then
                pesquisa.dataPeriodoIni = CDate(txtDtInicio.TextMask)
                pesquisa.dataPeriodoIniSpecified = True
            End If
            If IsDate(txtDtFim.TextMask) Then
                pesquisa.dataPeriodoFim = CDate(txtDtFim.TextMask)
                pesquisa.dataPeriodoFimSpecified = True
            End If

            Dim notaFiscalRN As NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(NotaFiscalSoapClient))
            Dim lista As relatorioSucatasEstrangeirasVO() = notaFiscalRN.listaRelatorioSucatasEstrangeiras(pesquisa)

            ' A Nothing answer and an empty array both lead to the notice.
            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgSucatas.AddElemento(lista)
                dtgSucatas.AjustaTamanhoColunas()
            Else
                CCdvGen.Aviso("Nenhum registro encontrado.", Me.Text, MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgSucatas_BotaoLocalizarEnvia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtgSucatas.BotaoLocalizarEnvia
        Localizar()
    End Sub

End Class
