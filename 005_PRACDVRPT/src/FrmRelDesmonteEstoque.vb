' Produces a report of stock items with pending disassembly for the entry chosen in the
' credenciado combo. The constructor fills that combo. Clicking OK validates the choice, records
' its text in CdvPropriedades.CdvSelecionado and sends its code to the stock SOAP service. Each
' returned sequence number and short name is copied into the DesmonteEstoque table.
' RelDesmonteEstoque is then previewed with the combo text as the tpCredenciado parameter.
Imports SELTETOR
Imports SELTETOR.DesmonteObrigatorioDS
Imports SELTETOR.DesmonteEstoqueDS
Imports NorteNix.Util.FunGen
Public Class FrmRelDesmonteEstoque

    Private mEstoqueRN As CdvEstoqueSoapWS.EstoqueSoapClient
    Private m_EstoqueED As CdvEstoqueSoapWS.estoqueED
    Private listaRetorno As CdvEstoqueSoapWS.estoqueVO()
    Private relatorio As New RelDesmonteEstoque
    Private dataSet As New DesmonteEstoqueDS
    Private dataRow As DataRow

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            CCdvGen.montaComboCredenciado(cbCredenciado, True, tpSituacao.NaoDefinido)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub


    Private Function Valida() As Boolean
        Try
            prValidacao.Clear()

            If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                prValidacao.SetError(cbCredenciado, "Obrigatório informar o Credenciado.")
            Else
                ' Validation also writes CdvSelecionado whenever a credenciado is present, before
                ' the OK handler calls the service; a caught exception makes the function return
                ' False.
                CdvPropriedades.CdvSelecionado = cbCredenciado.Text
            End If

            Return prValidacao.Count = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            If Valida() Then

                m_EstoqueED = New CdvEstoqueSoapWS.estoqueED

                m_EstoqueED.codCredenciado = cbCredenciado.Value

                If Not String.IsNullOrEmpty(cbCredenciado.Text) Then
                    CdvPropriedades.CdvSelecionado = cbCredenciado.Text
                End If

                mEstoqueRN = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
                ' Only the credenciado code is sent to the service. A Nothing result shows the
                ' warning, whereas an empty array previews a report with no rows.
                listaRetorno = mEstoqueRN.gerarRelatorioItensEstoqueDesmontar(m_EstoqueED)

                If Not listaRetorno Is Nothing Then
                    ' The dataset field persists between clicks, so without this clear, rows from
                    ' an earlier credenciado would appear in the new report.
                    dataSet.DesmonteEstoque.Clear()
                    For Each registro As CdvEstoqueSoapWS.estoqueVO In listaRetorno

                        dataRow = dataSet.DesmonteEstoque.NewRow()

                        dataRow("nro_sequencial_cdv") = registro.nroSequencialCdv
                        dataRow("nome_reduzido") = registro.nomeReduzido

                        dataSet.DesmonteEstoque.Rows.Add(dataRow)

                    Next
                    relatorio.SetDataSource(dataSet)
                    relatorio.SetParameterValue("tpCredenciado", cbCredenciado.Text)
                    PreviewRPT(relatorio, "Relatório de Ítens de Estoque com Desmonte Pendente")
                Else
                    CCdvGen.Aviso("Não há itens de estoque com desmonte pendente para o credenciado selecionado", Me.Text, MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
