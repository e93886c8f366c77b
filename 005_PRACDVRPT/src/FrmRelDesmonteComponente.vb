' Builds a report of the components whose disassembly is mandatory for a chosen vehicle type. The
' constructor fills the vehicle-type combo. Clicking OK checks that a type is picked and sends its
' code to the component SOAP service. Each returned record is copied into the DesmonteObrigatorio
' table, and the report is previewed with the type's text as the tpVeiculo parameter. The report,
' dataset and row are form fields reused across clicks.
Imports SELTETOR
Imports SELTETOR.DesmonteObrigatorioDS
Imports NorteNix.Util.FunGen
Public Class FrmRelDesmonteComponente

    Private mComponenteRN As CdvComponenteSoapWS.ComponenteSoapClient
    Private m_ComponenteED As CdvComponenteSoapWS.componenteED
    Private listaRetorno As CdvComponenteSoapWS.componenteVO()
    Private relatorio As New RelDesmonteComponente
    Private dataSet As New DesmonteObrigatorioDS
    Private dataRow As DataRow

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' A failure while filling the combo goes to TrataErro, so construction still finishes.
            CCdvGen.montaComboTipoVeiculo(cbTipoVeiculo, True, tpSituacao.NaoDefinido)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub


    Private Function Valida() As Boolean
        Try
            ' Clearing first drops errors from an earlier click, so only the current selection
            ' decides the result; if an exception is caught, the function returns the Boolean
            ' default False.
            prValidacao.Clear()

            If String.IsNullOrEmpty(cbTipoVeiculo.Text.Trim) Then
                prValidacao.SetError(cbTipoVeiculo, "Obrigatório informar o Tipo do Veículo.")
            End If

            Return prValidacao.Count = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            If Valida() Then

                m_ComponenteED = New CdvComponenteSoapWS.componenteED

                m_ComponenteED.tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED
                m_ComponenteED.tipoVeiculoED.codTipoVeiculo = cbTipoVeiculo.Value
                ' Generated SOAP proxies serialize a value-type member only when its Specified
                ' flag is True; without it the service would get no vehicle type.
                m_ComponenteED.tipoVeiculoED.codTipoVeiculoSpecified = True

                mComponenteRN = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
                listaRetorno = mComponenteRN.gerarRelatorioComponentesObrigatoriosDesmonte(m_ComponenteED)

                If Not listaRetorno Is Nothing Then
                    ' The dataset lives as long as the form, so earlier rows are removed. A
                    ' non-null empty array still reaches the preview with no rows, while Nothing
                    ' shows the warning instead.
                    dataSet.DesmonteObrigatorio.Clear()
                    For Each registro As CdvComponenteSoapWS.componenteVO In listaRetorno

                        dataRow = dataSet.DesmonteObrigatorio.NewRow()

                        dataRow("nome_componente") = registro.nomeComponente
                        dataRow("txt_descricao") = registro.descricaoTipoVeiculo
                        dataRow("ind_desmonte_obrigatorio") = registro.indDesmonteObrigatorio

                        dataSet.DesmonteObrigatorio.Rows.Add(dataRow)

                    Next
                    relatorio.SetDataSource(dataSet)
                    relatorio.SetParameterValue("tpVeiculo", cbTipoVeiculo.Text)
                    PreviewRPT(relatorio, "Relatório de Componentes Com Desmonte Obrigatório")
                Else
                    CCdvGen.Aviso("Não há componentes com desmonte obrigatório para o tipo de veículo selecionado", Me.Text, MsgBoxStyle.OkOnly)
                End If

            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
End Class
