' Looks up a vehicle by one of four criteria and shows the state-base and BIN answers on two tabs.
' Load fills the criterion list, and changing the criterion sets the four flags that decide which
' search box is visible and which request field gets filled. The OK click validates the box,
' builds one request and queries the vehicle service twice, the second time with the BIN flag set.
' It then fetches restrictions for each answer and hands each to MostraVeiculo with a control-name
' suffix. The flags, the request and m_bInfoCarregada are shared between these handlers.
Imports SELTETOR
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmConsultaVeiculo
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Rebuilt on every OK click and sent twice, so the second call carries the BIN flag set after
    ''' the first.
    ''' </summary>
    Private m_veiPedido As SisVeiculoSoapWS.veiculoPedido
    ''' <summary>
    ''' Set to True only at the end of a search that found something, and reset by LimpaInformacoes.
    ''' </summary>
    Private m_bInfoCarregada As Boolean
    ''' <summary>
    ''' At most one of these four flags is True, each mirroring one combo index from 0 to 3.
    ''' </summary>
    Private m_bPlaca As Boolean
    Private m_bChassi As Boolean
    Private m_bMotor As Boolean
    Private m_bCaixa As Boolean

    Private Sub FrmConsultaVeiculo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            cboCriterio.setContents("Placa??Chassi??Motor??Caixa de câmbio")
            ' The first criterion, plate, is the default.
            cboCriterio.SelectedIndex = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Mostra somente a caixa de pesquisa do critério escolhido e limpa as informações
    Private Sub cboCriterio_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.SelectedValueChanged
        Try
            ' For example, index 2 sets only m_bMotor, so only txtPesqMotor stays visible.
            m_bPlaca = (cboCriterio.SelectedIndex = 0)
            m_bChassi = (cboCriterio.SelectedIndex = 1)
            m_bMotor = (cboCriterio.SelectedIndex = 2)
            m_bCaixa = (cboCriterio.SelectedIndex = 3)
            txtPesqPlaca.Visible = m_bPlaca
            txtPesqChassi.Visible = m_bChassi
            txtPesqMotor.Visible = m_bMotor
            txtPesqCaixa.Visible = m_bCaixa
            ' Clears results from the previous criterion so the tabs never show data for a
            ' different search.
            LimpaInformacoes()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub LimpaInformacoes()
        ' Also clears both timestamps that MostraVeiculo fills for the suffixes "" and "2".
        CCdvGen.ResetaCamposPesquisa(tabInformacoes.Controls)
        txtInfoHorario.Text = ""
        txtInfoHorario2.Text = ""
        m_bInfoCarregada = False
    End Sub

    'Pesquisa o veículo na base estadual e na base nacional (BIN) e as suas restrições
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            ' Only the active criterion's box is checked: plate and chassis must pass IsValid,
            ' while engine and gearbox only need non-blank text.
            If (m_bPlaca AndAlso Not txtPesqPlaca.IsValid()) OrElse (m_bChassi AndAlso Not txtPesqChassi.IsValid()) OrElse _
               (m_bMotor AndAlso txtPesqMotor.Text.Trim = "") OrElse (m_bCaixa AndAlso txtPesqCaixa.Text.Trim = "") Then
                CCdvGen.Aviso("Informe um valor válido para o critério " & cboCriterio.Text & ".", Me.Text, MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            ' Runs after validation, so rejected input leaves the earlier results on screen.
            LimpaInformacoes()

            m_veiPedido = New SisVeiculoSoapWS.veiculoPedido
            If m_bPlaca Then m_veiPedido.placa = txtPesqPlaca.Text.Trim
            If m_bChassi Then m_veiPedido.chassi = txtPesqChassi.Text.Trim
            If m_bMotor Then m_veiPedido.motor = txtPesqMotor.Text.Trim
            If m_bCaixa Then
                'O serviço da caixa de câmbio responde em JSON os dados do veículo, entre eles o chassi
                Dim sRetorno As String = CCdvGen.consultaVeiculoPorCaixaDeCambio(txtPesqCaixa.Text.Trim)
                If Not String.IsNullOrEmpty(sRetorno) Then
                    ' The JSON is read as XML, and the first element named chassi at any depth is
                    ' taken; if none exists, the request chassis stays empty.
                    Dim oChassi As XElement = XElement.Load(System.Runtime.Serialization.Json.JsonReaderWriterFactory.CreateJsonReader(System.Text.Encoding.UTF8.GetBytes(sRetorno), System.Xml.XmlDictionaryReaderQuotas.Max)).Descendants("chassi").FirstOrDefault()
                    If oChassi IsNot Nothing Then m_veiPedido.chassi = oChassi.Value
                End If
            End If

            Dim veiUF As SisVeiculoSoapWS.veiculoResposta = Nothing
            Dim veiBIN As SisVeiculoSoapWS.veiculoResposta = Nothing
            ' For a gearbox search with no chassis resolved, both queries are skipped, so both
            ' answers stay Nothing and "not found" is shown.
            If Not m_bCaixa OrElse Not String.IsNullOrEmpty(m_veiPedido.chassi) Then
                veiUF = CCdvGen.sisConsultaVeiSOAP(m_veiPedido, True, True)
                m_veiPedido.dadosBIN = True
                ' dadosBINSpecified must be set too, or the optional dadosBIN value is left out of
                ' the SOAP request.
                m_veiPedido.dadosBINSpecified = True
                veiBIN = CCdvGen.sisConsultaVeiSOAP(m_veiPedido, True, True)
            End If
            ' If only one base answers, only that base's tab is filled.
            If veiUF Is Nothing AndAlso veiBIN Is Nothing Then
                CCdvGen.Aviso("Veículo não encontrado.", Me.Text, MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            If veiUF IsNot Nothing Then
                ' Restrictions are searched by plate, and by chassis only when the vehicle has no
                ' plate. Their descriptions are joined one per line, and a Nothing result gives
                ' empty text.
                Dim restricoes() As SisRestricaoSoapWS.restricaoED = CCdvGen.sisConsultaRestricoesRS(New SisRestricaoSoapWS.restricaoPesqED With {.placa = veiUF.placa, .chassi = If(String.IsNullOrEmpty(veiUF.placa), veiUF.chassi, Nothing)})
                MostraVeiculo(veiUF, tabBaseUf, "", If(restricoes Is Nothing, "", String.Join(vbCrLf, restricoes.Select(Function(r) r.descricao))))
            End If
            If veiBIN IsNot Nothing Then
                Dim restricoesBIN() As SisRestricaoSoapWS.restricaoBinED = CCdvGen.sisConsultaRestricoesBIN(New SisRestricaoSoapWS.restricaoPesqED With {.placa = veiBIN.placa, .chassi = If(String.IsNullOrEmpty(veiBIN.placa), veiBIN.chassi, Nothing)})
                ' Suffix "2" targets the BIN tab's controls, for example txtPlaca2.
                MostraVeiculo(veiBIN, tabBaseBin, "2", If(restricoesBIN Is Nothing, "", String.Join(vbCrLf, restricoesBIN.Select(Function(r) r.descricao))))
            End If
            m_bInfoCarregada = True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Preenche a aba da base (sufixo "" estadual, "2" nacional) com os dados do veículo
    Private Sub MostraVeiculo(ByVal vei As SisVeiculoSoapWS.veiculoResposta, ByVal oTab As TabPage, ByVal sSufixo As String, ByVal sRestricoes As String)
        ' Maps control base names to values. A numeric field whose Specified flag is False shows
        ' "" instead of a default zero, and txtInfoHorario gets the current time.
        Dim campos As New Dictionary(Of String, String) From { _
            {"txtPlaca", vei.placa}, {"txtChassi", vei.chassi}, {"txtRenavam", If(vei.renavamSpecified, CStr(vei.renavam), "")}, _
            {"txtMarcaModelo", vei.descMarca}, {"txtAno", If(vei.anoModeloSpecified, CStr(vei.anoModelo), "")}, {"txtCor", vei.descCor}, _
            {"txtCombustivel", vei.descCombustivel}, {"txtTipo", vei.descTipo}, {"txtCategoria", vei.descCategoria}, _
            {"txtEspecie", vei.descEspecie}, {"txtCarroceria", vei.descCarroceria}, {"txtPotencia", If(vei.potenciaSpecified, CStr(vei.potencia), "")}, _
            {"txtCilindradas", If(vei.cilindradaSpecified, CStr(vei.cilindrada), "")}, {"txtCmt", If(vei.cmtSpecified, CStr(vei.cmt), "")}, _
            {"txtPbt", If(vei.pbtSpecified, CStr(vei.pbt), "")}, {"txtLotacao", If(vei.lotacaoSpecified, CStr(vei.lotacao), "")}, _
            {"txtCapCarga", If(vei.cargaSpecified, CStr(vei.carga), "")}, {"txtNumEixos", If(vei.eixosSpecified, CStr(vei.eixos), "")}, _
            {"txtCxCambio", vei.caixaCambio}, {"txtMotor", vei.motor}, {"txtProcedencia", vei.descProcedencia}, _
            {"txtRemarcado", vei.chassiRemarcado}, {"txtUF", vei.ufPlaca}, {"txtMunicipio", vei.descMunicipio}, _
            {"txtSituacao", vei.descSituacao}, {"txtInfoRestricao", sRestricoes}, {"txtInfoHorario", "Consulta realizada em " & Now.ToString}}
        For Each campo As KeyValuePair(Of String, String) In campos
            ' Each control must be a direct child of the tab named base plus suffix. If a name is
            ' missing, the lookup gives Nothing, and the exception goes to the caller's TrataErro.
            oTab.Controls(campo.Key & sSufixo).Text = campo.Value
        Next
    End Sub

End Class
