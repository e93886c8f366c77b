' Exports a stock report to a semicolon-separated CSV file. The OK handler validates the
' credenciado, folder, file name and period, builds the target path into m_iLocalArquivo and then
' calls GerarArquivo. GerarArquivo fills an estoquePesqED filter from the form and pages through
' the stock web service in blocks of 50000. It writes the file only if at least one row came back.
' When CDVLogado is set, the credenciado panel is hidden and the logged client is used instead of
' the combo.
Imports NorteNix.Controls.Wizards
Imports System.IO
Imports NorteNix.Servidor
Imports SELTETOR.CCdvGen
Imports System.Text
Imports NorteNix.Util
Imports SELTETOR.CdvEstoqueSoapWS

Public Class FrmExportarEstoque

#Region " 1. Region de Atributos "
    ''' <summary>
    ''' Full output path ending in ".CSV"; set by the OK handler just before GerarArquivo reads it.
    ''' </summary>
    Private m_iLocalArquivo As String = String.Empty

    Private m_ListaEstoque() As estoqueRelatorioVO
    ''' <summary>
    ''' Web service client shared by the count and list calls; it is created once, when the form is
    ''' constructed.
    ''' </summary>
    Private m_EstoqueRN As EstoqueSoapClient = CType(CreateWS(GetType(EstoqueSoapClient)), EstoqueSoapClient)

#End Region


#Region " 2. Region de Construtores "

    ''' <summary>
    ''' Método construtivo da Classe
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        Me.InitializeComponent()
        ' Runs after InitializeComponent, because it moves and hides controls that must already
        ' exist.
        VerificaLogado()
    End Sub
#End Region

#Region " 3. Region de Métodos "

    Private Sub VerificaLogado()
        If CDVLogado Then
            ' The form, the file group box and the OK/Cancel buttons all shift up by the panel's
            ' height, so the layout closes the gap left by the hidden panel.
            Me.Height -= pnCredenciado.Height
            pnCredenciado.Visible = False
            gbArquivo.Location = New Point(gbArquivo.Location.X, pnCredenciado.Location.Y)
            montaComboPatios(cbPatio, NorteNix.Servidor.FunServ.getMTM.Cliente)
            PrOkCancelarAjuda.Location = New Point(PrOkCancelarAjuda.Location.X, PrOkCancelarAjuda.Location.Y - pnCredenciado.Height)
        Else
            ' Only the not-logged path fills the credenciado combo; the pátio combo is then filled
            ' by cbCredenciado_SelectedIndexChanged.
            montaComboCredenciado(cbCredenciado, False, SELTETOR.tpSituacao.Ativo)
        End If
    End Sub

    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        ' Clears errors left by a previous OK attempt; the OK handler itself does not clear them.
        prValidacao.Clear()
        fbdLocalArquivo.RootFolder = Environment.SpecialFolder.MyComputer
        fbdLocalArquivo.ShowNewFolderButton = True
        If fbdLocalArquivo.ShowDialog() = Windows.Forms.DialogResult.OK Then
            prLocalArquivo.Text = fbdLocalArquivo.SelectedPath
            ' Suggested name is the prefix plus day_month_year_hour_minute_second, each
            ' zero-padded to two digits except the year. Choosing another folder gives a new name.
            prNomeArquivo.Text = "GID_DESMANCHES_ESTOQUE_" & Now.Date.Day.ToString.PadLeft(2, "0") & _
                "_" & Now.Date.Month.ToString.PadLeft(2, "0") & "_" & Now.Date.Year & "_" & Now.Hour.ToString.PadLeft(2, "0") & _
                "_" & Now.Minute.ToString.PadLeft(2, "0") & "_" & Now.Second.ToString.PadLeft(2, "0")

        End If
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        ' Only the first failing rule is flagged. An end date without a start date is rejected,
        ' while a start date alone is accepted.
        If Not CDVLogado AndAlso String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
            prValidacao.SetError(cbCredenciado, "Informe o Credenciado.")
        ElseIf prLocalArquivo.Text = String.Empty Then
            prValidacao.SetError(prLocalArquivo, "Informe o Local do Arquivo.")
        ElseIf Not Directory.Exists(prLocalArquivo.Text) Then
            prValidacao.SetError(prLocalArquivo, "Local do Arquivo Inválido.")
        ElseIf prNomeArquivo.Text = String.Empty Then
            prValidacao.SetError(prNomeArquivo, "Informe o Nome do Arquivo.")
        ElseIf Not String.IsNullOrEmpty(dthAte.Text) AndAlso String.IsNullOrEmpty(dthAPartir.Text) Then
            prValidacao.SetError(dthAte, "Informe o início do período.")
        Else
            m_iLocalArquivo = prLocalArquivo.Text & "\" & prNomeArquivo.Text & ".CSV"
            Me.GerarArquivo()
        End If
    End Sub

    Private Function Baixados() As String
        ' Yields "N", "S", or an empty string when neither radio button is checked.
        If rbNao.Checked Then
            Return "N"
        ElseIf rbSim.Checked Then
            Return "S"
        End If
        Return ""
    End Function

    Private Sub GerarArquivo()
        Try

            Dim BuscaED As New estoquePesqED
            If Not CDVLogado Then
                BuscaED.codCredenciado = cbCredenciado.Text
            Else
                BuscaED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            End If

            If Not String.IsNullOrEmpty(dthAPartir.Text) Then
                BuscaED.dtEntradaIni = dthAPartir.TextMask
                BuscaED.dtEntradaIniSpecified = True
            End If

            If Not String.IsNullOrEmpty(dthAte.Text) Then
                BuscaED.dtEntradaFim = dthAte.TextMask
                BuscaED.dtEntradaFimSpecified = True
            End If

            Dim idCredenciadoPatio As Long = 0
            ' Index 0 leaves the pátio filter unset and sends 0 to the count call.
            If cbPatio.SelectedIndex > 0 Then
                ' The value's text is converted implicitly to Long.
                idCredenciadoPatio = cbPatio.Value.ToString
                BuscaED.nroIntCredenciadoPatio = idCredenciadoPatio
                BuscaED.nroIntCredenciadoPatioSpecified = True
            End If

            BuscaED.indBuscaBaixados = Baixados()

            Dim propLista As New propLista()
            propLista.inicio = 0
            ' First page asks for items starting at 0 with size 50000; after each non-empty page,
            ' inicio takes the old tamanho and tamanho grows by 50000, e.g. 0/50000, then
            ' 50000/100000.
            propLista.tamanho = 50000
            BuscaED.propLista = propLista

            ' The count filter carries only the credenciado and pátio, not the dates or the
            ' baixados flag.
            Dim totalPeca As Integer = m_EstoqueRN.contaEstoque(New estoquePesqED With {.codCredenciado = BuscaED.codCredenciado, _
                                                                                        .nroIntCredenciadoPatio = idCredenciadoPatio})

            Dim sb As New StringBuilder()

            Dim bPopulado As Boolean = False
            ' The loop runs CInt(total/50000)+1 times, e.g. 120000 gives 2.4, so 2, so three
            ' requests. CInt rounds halves to even, so 75000 gives 1.5, so 2, so also three. A
            ' total of 0 still makes one request.
            For iCont As Integer = 0 To CInt(totalPeca / 50000)
                m_ListaEstoque = m_EstoqueRN.listaEstoqueRelatorio(BuscaED)

                ' True only on the first pass, so the header line is written once.
                If propLista.inicio = 0 Then

                    sb.Append("[DESCRICAO];")
                    sb.Append("[MARCA];")
                    sb.Append("[MODELO];")
                    sb.Append("[ANO];")
                    sb.Append("[PLACA/CHASSI];")
                    sb.Append("[SITUACAO];")
                    sb.Append("[ACOPLADO];")
                    sb.Append("[BAIXADO];")
                    sb.Append("[COD_ESTOQUE];")
                    sb.Append("[DATA_ENTRADA];")
                    sb.Append("[NOTA_ENTRADA];")
                    sb.Append("[VALIDADO_RT];")
                    sb.Append("[AVALIACAO_RT];")
                    sb.Append("[DATA_AVAL_RT];")
                    sb.Append("[PATIO];")
                    sb.AppendLine()

                End If

                ' An empty or Nothing page ends the paging early and keeps bPopulado as it was.
                If Not m_ListaEstoque Is Nothing AndAlso m_ListaEstoque.Length > 0 Then

                    bPopulado = True

                    For Each oEstoque In m_ListaEstoque

                        sb.Append(oEstoque.nomeReduzido.ToUpper & ";")
                        sb.Append(oEstoque.nomeMarca.ToUpper & ";")
                        sb.Append(oEstoque.nomeModelo.ToUpper & ";")
                        ' Years of 0 or less leave the column empty but keep the separator.
                        If oEstoque.ano > 0 Then sb.Append(oEstoque.ano.ToString & ";") Else sb.Append(";")

                        ' Writes placa/chassi when both exist, whichever one exists alone, or an
                        ' empty field when neither does.
                        If Not oEstoque.txtChassi Is Nothing AndAlso Not oEstoque.txtPlaca Is Nothing Then
                            sb.Append(oEstoque.txtPlaca.ToUpper & "/" & oEstoque.txtChassi.ToUpper & ";")
                        ElseIf oEstoque.txtChassi Is Nothing AndAlso Not oEstoque.txtPlaca Is Nothing Then
                            sb.Append(oEstoque.txtPlaca.ToUpper & ";")
                        ElseIf Not oEstoque.txtChassi Is Nothing AndAlso oEstoque.txtPlaca Is Nothing Then
                            sb.Append(oEstoque.txtChassi.ToUpper & ";")
                        Else
                            sb.Append(";")
                        End If

                        ' Any situation other than Aceito is written as "NÃO ACEITO".
                        If oEstoque.codSitPeca = tpCodSitPecaEstoque.Aceito Then
                            sb.Append("ACEITO;")
                        Else
                            sb.Append("NÃO ACEITO;")
                        End If
                        sb.Append(oEstoque.indAcoplado.ToUpper & ";")
                        sb.Append(oEstoque.indBaixado.ToUpper & ";")
                        sb.Append(oEstoque.nroSequencialCdv & ";")
                        sb.Append(oEstoque.dtEntrada & ";")
                        sb.Append(oEstoque.notaEntrada & ";")
                        sb.Append(oEstoque.validadoRT & ";")
                        sb.Append(oEstoque.avaliacaoRT & ";")
                        sb.Append(oEstoque.dataAvaliacaoRT & ";")
                        sb.Append(oEstoque.patio & ";")
                        sb.AppendLine()

                    Next

                    propLista.inicio = propLista.tamanho
                    propLista.tamanho += 50000
                    ' Dropping the page before the next request means only one page of results is
                    ' held at a time.
                    m_ListaEstoque = Nothing
                    BuscaED.propLista = propLista
                Else
                    Exit For
                End If
            Next

            If bPopulado Then
                ' The whole text is built in memory first. False overwrites an existing file, and
                ' Encoding.Default uses the system ANSI code page.
                Using sw As New StreamWriter(m_iLocalArquivo, False, Encoding.Default)
                    sw.Write(sb.ToString())
                End Using
                Aviso("Arquivo gerado com sucesso!", Me.Text, MsgBoxStyle.Information)
            Else
                Aviso("Não existem dados para gerar o arquivo!", Me.Text, MsgBoxStyle.Critical)
            End If

        Catch ex As Exception
            ' Rethrows a new Exception carrying only the original message.
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub cbCredenciado_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbCredenciado.SelectedIndexChanged
        ' Refills the pátio list for the chosen credenciado, so a pátio picked earlier does not
        ' carry over.
        montaComboPatios(cbPatio, cbCredenciado.Text)
    End Sub
#End Region


End Class
