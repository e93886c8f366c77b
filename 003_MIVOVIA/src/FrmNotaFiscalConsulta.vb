' Looks up an NFe or NFCe by its access key through the invoice SOAP service and shows the
' returned XML both raw and broken out into form fields and an item list. A search first strips
' the key to digits and requires 44 of them. A background worker then picks the NFCe or NFe query
' from the key's model digits. On completion the raw text goes to the XML box, and
' CarregarDadosNota cuts out the nfeProc element, builds an nfeProc from it and copies its values
' into the controls. Each item's additional information rides in its row's Tag and appears when
' that row is selected.
Imports SELTETOR

Partial Public Class FrmNotaFiscalConsulta
    Inherits System.Windows.Forms.Form

    'Carrega o conteúdo de uma string a ser exibido sobre a notas fiscais
    Public Sub CarregarDadosNota(xml As String)

        ' The start tag is searched with a trailing space, so it matches an nfeProc element that
        ' carries attributes; any content around the element in the response is discarded below.
        Dim prefixo As Integer = xml.IndexOf("<nfeProc ")
        Dim sufixo As Integer = xml.IndexOf("</nfeProc>")

        ' If either tag is missing the user is warned and the text fields keep the values of the
        ' previous search.
        If prefixo = -1 Or sufixo = -1 Then
            MessageBox.Show("Não foi recebido o conteúdo de uma NFe/NFCe. Verifique o retorno XML.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Worked example: a start tag at 10 and a closing tag at 500 give 500 - 10 + 10 = 500
        ' characters. That covers positions 10 through 509, ending exactly after the ten-character
        ' closing tag.
        Dim tamanho As Integer = sufixo - prefixo + "</nfeProc>".Length
        xml = xml.Substring(prefixo, tamanho)

        ' Only the extracted element is handed to nfeProc; the assignments below just copy its
        ' properties.
        Dim objeto As New nfeProc(xml)

        Me.txtDanfeProcesso.Text = objeto.DanfeProcesso
        Me.txtDanfeNaturezaOperacao.Text = objeto.DanfeNaturezaOperacao
        Me.txtDanfeIdentificacaoEmitente.Text = objeto.DanfeIdentificacaoEmitente
        Me.txtDanfeCnpjCpf.Text = objeto.DanfeCnpjCpf
        Me.txtDanfeEntradaSaida.Text = objeto.DanfeEntradaSaida
        Me.txtDanfeProtocoloAutorizacao.Text = objeto.DanfeProtocoloAutorizacao
        Me.txtDanfeNumero.Text = objeto.DanfeNumero
        Me.txtDanfeSerie.Text = objeto.DanfeSerie
        Me.txtInformacoesComplementares.Text = objeto.InformacoesComplementares
        Me.txtReservadoFisco.Text = objeto.ReservadoFisco

        Me.txtDestNome.Text = objeto.DestNome
        Me.txtDestCnpj.Text = objeto.DestCnpj
        Me.txtDestEmissao.Text = objeto.DestEmissao
        Me.txtDestEndereco.Text = objeto.DestEndereco
        Me.txtDestBairro.Text = objeto.DestBairro
        Me.txtDestCep.Text = objeto.DestCep
        Me.txtDestDataSai.Text = objeto.DestDataSai
        Me.txtDestMunicipio.Text = objeto.DestMunicipio
        Me.txtDestUf.Text = objeto.DestUf
        Me.txtDestFone.Text = objeto.DestFone
        Me.txtDestInscEst.Text = objeto.DestInscEst
        Me.txtDestHoraSai.Text = objeto.DestHoraSai

        Me.txtImpBcIcms.Text = objeto.ImpBcIcms
        Me.txtImpValorIcms.Text = objeto.ImpValorIcms
        Me.txtImpBcIcmsSt.Text = objeto.ImpBcIcmsSt
        Me.txtImpValIcmsSt.Text = objeto.ImpValIcmsSt
        Me.txtImpValImpImport.Text = objeto.ImpValImpImport
        Me.txtImpValIcmsUfRemet.Text = objeto.ImpValIcmsUfRemet
        Me.txtImpValFcp.Text = objeto.ImpValFcp
        Me.txtImpValPis.Text = objeto.ImpValPis
        Me.txtImpValTotProd.Text = objeto.ImpValTotProd
        Me.txtImpValFrete.Text = objeto.ImpValFrete
        Me.txtImpValSeguro.Text = objeto.ImpValSeguro
        Me.txtImpDesconto.Text = objeto.ImpDesconto
        Me.txtImpOutras.Text = objeto.ImpOutras
        Me.txtImpValTotIpi.Text = objeto.ImpValTotIpi
        Me.txtImpValIcmsUfDest.Text = objeto.ImpValIcmsUfDest
        Me.txtImpValTotTrib.Text = objeto.ImpValTotTrib
        Me.txtImpValCofins.Text = objeto.ImpValCofins
        Me.txtImpValTotNota.Text = objeto.ImpValTotNota

        Me.txtTranspFrete.Text = objeto.TranspFrete
        Me.txtTranspNome.Text = objeto.TranspNome
        Me.txtTranspCnpj.Text = objeto.TranspCnpj
        Me.txtTranspEndereco.Text = objeto.TranspEndereco
        Me.txtTranspMunicipio.Text = objeto.TranspMunicipio
        Me.txtTranspUf.Text = objeto.TranspUf
        Me.txtTranspInscEstad.Text = objeto.TranspInscEstad
        Me.txtTranspAntt.Text = objeto.TranspAntt
        Me.txtTranspPlaca.Text = objeto.TranspPlaca
        Me.txtTranspUfPlaca.Text = objeto.TranspUfPlaca
        Me.txtTranspQuantidade.Text = objeto.TranspQuantidade
        Me.txtTranspEspecie.Text = objeto.TranspEspecie
        Me.txtTranspMarca.Text = objeto.TranspMarca
        Me.txtTranspNumeracao.Text = objeto.TranspNumeracao
        Me.txtTranspPesoBruto.Text = objeto.TranspPesoBruto
        Me.txtTranspPesoLiquido.Text = objeto.TranspPesoLiquido

        ' The list is cleared first, so loading another invoice shows only its own rows.
        lvItens.Items.Clear()
        For Each soldaren As nfeProcItem In objeto.Itens
            Dim item As ListViewItem
            ' The product code is the row's text and each SubItems.Add fills the next column, so
            ' this order must match the column layout of lvItens.
            item = lvItens.Items.Add(soldaren.cProd)
            item.SubItems.Add(soldaren.xProd)
            item.SubItems.Add(soldaren.Ncm)
            item.SubItems.Add(soldaren.Ocso)
            item.SubItems.Add(soldaren.Cfop)
            item.SubItems.Add(soldaren.uCom)
            item.SubItems.Add(soldaren.qCom)
            item.SubItems.Add(soldaren.vUnCom)
            item.SubItems.Add(soldaren.vProd)
            item.SubItems.Add(soldaren.bcIcm)
            item.SubItems.Add(soldaren.valorIcm)
            item.SubItems.Add(soldaren.valorIpi)
            item.SubItems.Add(soldaren.aliqIcm)
            item.SubItems.Add(soldaren.aliqIpi)
            ' The additional product information is kept out of the columns and shown by the
            ' selection handler below.
            item.Tag = soldaren.infAdProd
        Next

    End Sub

    Private Sub lvItens_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvItens.SelectedIndexChanged
        ' Cleared first so no stale text stays when the selection becomes empty, which also raises
        ' this event, or when the chosen item has no additional text.
        txtInfAdicProd.Text = ""
        If lvItens.SelectedItems.Count > 0 Then
            If lvItens.SelectedItems(0).Tag IsNot Nothing Then
                Dim texto As String = lvItens.SelectedItems(0).Tag
                If Not String.IsNullOrEmpty(texto) Then
                    txtInfAdicProd.Text = texto
                End If
            End If
        End If
    End Sub

    Private Sub txtChavePesquisa_Leave(sender As Object, e As EventArgs) Handles txtChavePesquisa.Leave
        ' Keeps only digits, so a key pasted with spaces or dots shrinks to its 44 digits; an
        ' empty box is left alone.
        If Not String.IsNullOrEmpty(txtChavePesquisa.Text) Then
            Dim chave As String = ""
            Dim texto As String = txtChavePesquisa.Text
            Dim caracteres As Char() = texto.ToCharArray()
            For Each caractere As Char In caracteres
                If Char.IsDigit(caractere) Then chave &= caractere
            Next
            txtChavePesquisa.Text = chave
        End If
    End Sub

    'Consulta o XML da NFe/NFCe pela chave de acesso (44 dígitos) em segundo plano
    Private Sub btnPesquisar_Click(sender As Object, e As EventArgs) Handles btnPesquisar.Click
        ' Runs the digit filter directly, so the length check below sees the cleaned key whether
        ' or not the box has lost focus.
        txtChavePesquisa_Leave(sender, e)
        If txtChavePesquisa.Text.Length <> 44 Then
            MessageBox.Show("Informe a chave de acesso da NFe/NFCe com 44 dígitos.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The button stays disabled until the worker completes, successfully or not, so a second
        ' search cannot start while the worker is busy.
        lvItens.Items.Clear()
        btnPesquisar.Enabled = False
        bwConsultaNfe.RunWorkerAsync(txtChavePesquisa.Text)
    End Sub

    ''' <summary>
    ''' The model is in digits 21-22 of the key: 65 is an NFCe, any other (55) an NFe.
    ''' </summary>
    Private Sub bwConsultaNfe_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwConsultaNfe.DoWork
        Dim chave As String = e.Argument
        Dim notaFiscalWS As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
        ' The earlier 44-digit check keeps this Substring within range.
        If chave.Substring(20, 2) = "65" Then
            e.Result = notaFiscalWS.consultaXmlNFCe(chave)
        Else
            e.Result = notaFiscalWS.consultaXmlNFe(chave)
        End If
    End Sub

    Private Sub bwConsultaNfe_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwConsultaNfe.RunWorkerCompleted
        btnPesquisar.Enabled = True
        If e.Error IsNot Nothing Then
            TrataErro(e.Error)
        Else
            ' A Nothing result becomes an empty string, which CarregarDadosNota reports as a
            ' missing nfeProc instead of failing on IndexOf.
            Dim xml As String = If(CStr(e.Result), "")
            ' The raw text is shown before parsing, so it stays visible even when the warning
            ' about an unexpected return appears.
            txtXml.Text = xml
            CarregarDadosNota(xml)
        End If
    End Sub

End Class
