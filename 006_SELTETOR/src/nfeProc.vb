' Turns one invoice XML string into display-ready text properties and a list of items, all in the
' constructor. The constructor first cuts the infProt and infNFe fragments out of the raw text
' with ObterXml and loads each into its own XmlDocument. Fields are then read by XPath through
' ObterValor, which yields "" for a missing node or a failed query. Dates, times, amounts and
' weights pass through ObterData, ObterHora, FormatarValor and ObterPeso, which return the raw
' text when it does not parse. When no infNFe fragment is found, construction stops after the
' protocol number and every other property, Itens included, stays Nothing.
Imports System.Globalization
Imports System.Xml

Public Class nfeProc

    Public Property DanfeProcesso As String
    Public Property DanfeNaturezaOperacao As String
    Public Property DanfeIdentificacaoEmitente As String
    Public Property DanfeCnpjCpf As String
    Public Property DanfeEntradaSaida As String
    Public Property DanfeProtocoloAutorizacao As String
    Public Property DanfeNumero As String
    Public Property DanfeSerie As String

    Public Property InformacoesComplementares As String
    Public Property ReservadoFisco As String

    Public Property DestNome As String
    Public Property DestCnpj As String
    Public Property DestEmissao As String
    Public Property DestEndereco As String
    Public Property DestBairro As String
    Public Property DestCep As String
    Public Property DestDataSai As String
    Public Property DestMunicipio As String
    Public Property DestUf As String
    Public Property DestFone As String
    Public Property DestInscEst As String
    Public Property DestHoraSai As String

    Public Property ImpBcIcms As String
    Public Property ImpValorIcms As String
    Public Property ImpBcIcmsSt As String
    Public Property ImpValIcmsSt As String
    Public Property ImpValImpImport As String
    Public Property ImpValIcmsUfRemet As String
    Public Property ImpValFcp As String
    Public Property ImpValPis As String
    Public Property ImpValTotProd As String
    Public Property ImpValFrete As String
    Public Property ImpValSeguro As String
    Public Property ImpDesconto As String
    Public Property ImpOutras As String
    Public Property ImpValTotIpi As String
    Public Property ImpValIcmsUfDest As String
    Public Property ImpValTotTrib As String
    Public Property ImpValCofins As String
    Public Property ImpValTotNota As String

    Public Property TranspFrete As String
    Public Property TranspNome As String
    Public Property TranspCnpj As String
    Public Property TranspEndereco As String
    Public Property TranspMunicipio As String
    Public Property TranspUf As String
    Public Property TranspInscEstad As String
    Public Property TranspAntt As String
    Public Property TranspPlaca As String
    Public Property TranspUfPlaca As String
    Public Property TranspQuantidade As String
    Public Property TranspEspecie As String
    Public Property TranspMarca As String
    Public Property TranspNumeracao As String
    Public Property TranspPesoBruto As String
    Public Property TranspPesoLiquido As String

    ''' <summary>
    ''' Assigned only at the end of the constructor, so callers must allow for Nothing when the
    ''' infNFe fragment was not found.
    ''' </summary>
    Public Property Itens As List(Of nfeProcItem)

    Public Sub New(xml As String)
        ' Loading infProt as its own document confines the "//nProt" search to that fragment. A
        ' malformed fragment makes LoadXml throw, and the exception leaves the constructor.
        Dim protocoloXml = ObterXml(xml, "infProt")
        If Not String.IsNullOrEmpty(protocoloXml) Then
            Dim doc = New XmlDocument()
            doc.LoadXml(protocoloXml)
            DanfeProtocoloAutorizacao = ObterValor(doc, "//nProt")
        End If

        ' Every "//" query below runs against this fragment alone, so elements with the same name
        ' elsewhere in the input, such as inside infProt, can never match.
        Dim infNFeXml = ObterXml(xml, "infNFe")
        If String.IsNullOrEmpty(infNFeXml) Then Return

        Dim infNfe = New XmlDocument()
        infNfe.LoadXml(infNFeXml)

        ' A missing procEmi or a code other than 0 to 3 matches no case and leaves DanfeProcesso
        ' as Nothing rather than "".
        Select Case ObterValor(infNfe, "//ide/procEmi")
            Case "0"
                DanfeProcesso = "0- Emissão de NF-e com aplicativo do contribuinte"
            Case "1"
                DanfeProcesso = "1- Emissão de NF-e avulsa pelo Fisco"
            Case "2"
                DanfeProcesso = "2- Emissão de NF-e avulsa, pelo contribuinte com seu certificado digital, através do site do Fisco"
            Case "3"
                DanfeProcesso = "3- Emissão NF-e pelo contribuinte com aplicativo fornecido pelo Fisco"
        End Select

        DanfeNaturezaOperacao = ObterValor(infNfe, "//ide/natOp")
        DanfeIdentificacaoEmitente = ObterValor(infNfe, "//emit/xNome")
        ' A union XPath returns the first matching node in document order, so whichever of CNPJ or
        ' CPF is present is used.
        DanfeCnpjCpf = ObterValor(infNfe, "//emit/CNPJ|//emit/CPF")
        ' Any value other than "0", including "" from a missing tpNF, is shown as saída.
        Select Case ObterValor(infNfe, "//ide/tpNF")
            Case "0"
                DanfeEntradaSaida = "0- Entrada"
            Case Else
                DanfeEntradaSaida = "1- Saída"
        End Select
        DanfeNumero = ObterValor(infNfe, "//ide/nNF")
        DanfeSerie = ObterValor(infNfe, "//ide/serie")

        InformacoesComplementares = ObterValor(infNfe, "//infAdic/infCpl")
        ReservadoFisco = ObterValor(infNfe, "//infAdic/infAdFisco")

        DestNome = ObterValor(infNfe, "//dest/xNome")
        DestCnpj = ObterValor(infNfe, "//dest/CNPJ|//dest/CPF")
        ' The date-only and date-time forms are both reduced to day/month/year; the "/" in the
        ' format is replaced by the current culture's date separator.
        DestEmissao = ObterData(ObterValor(infNfe, "//ide/dEmi|//ide/dhEmi"))
        ' The ", " is always added, so the result is ", " when both street and number are missing.
        DestEndereco = String.Format("{0}, {1}", ObterValor(infNfe, "//dest/enderDest/xLgr"), ObterValor(infNfe, "//dest/enderDest/nro"))
        DestBairro = ObterValor(infNfe, "//dest/enderDest/xBairro")
        DestCep = ObterValor(infNfe, "//dest/enderDest/CEP")
        ' The same source value feeds DestHoraSai below; a date-only dSaiEnt parses as midnight,
        ' so the hour comes out as "00:00:00".
        DestDataSai = ObterData(ObterValor(infNfe, "//ide/dSaiEnt|//ide/dhSaiEnt"))
        DestMunicipio = ObterValor(infNfe, "//dest/enderDest/xMun")
        DestUf = ObterValor(infNfe, "//dest/enderDest/UF")
        DestFone = ObterValor(infNfe, "//dest/enderDest/fone")
        DestInscEst = ObterValor(infNfe, "//dest/IE")
        DestHoraSai = ObterHora(ObterValor(infNfe, "//ide/dSaiEnt|//ide/dhSaiEnt"))

        ' Amounts are stored with a dot in the XML and redisplayed with two decimals in the
        ' current UI culture: "1234.5" becomes "1234,50" under a culture that uses a comma. A
        ' missing element stays "".
        ImpBcIcms = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vBC"))
        ImpValorIcms = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vICMS"))
        ImpBcIcmsSt = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vBCST"))
        ImpValIcmsSt = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vST"))
        ImpValImpImport = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vII"))
        ImpValIcmsUfRemet = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vICMSUFRemet"))
        ImpValFcp = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vFCP"))
        ImpValPis = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vPIS"))
        ImpValTotProd = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vProd"))
        ImpValFrete = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vFrete"))
        ImpValSeguro = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vSeg"))
        ImpDesconto = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vDesc"))
        ImpOutras = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vOutro"))
        ImpValTotIpi = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vIPI"))
        ImpValIcmsUfDest = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vICMSUFDest"))
        ImpValTotTrib = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vTotTrib"))
        ImpValCofins = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vCOFINS"))
        ImpValTotNota = FormatarValor(ObterValor(infNfe, "//total/ICMSTot/vNF"))

        ' Codes not listed here, including a missing modFrete, leave TranspFrete as Nothing.
        Select Case ObterValor(infNfe, "//transp/modFrete")
            Case "0"
                TranspFrete = "0- Por conta Do emitente"
            Case "1"
                TranspFrete = "1- Por conta do destinatário/remetente"
            Case "2"
                TranspFrete = "2- Por conta de terceiros"
            Case "3"
                TranspFrete = "3-"
            Case "4"
                TranspFrete = "4-"
            Case "9"
                TranspFrete = "9- Sem frete. (V2.0)"
        End Select

        TranspNome = ObterValor(infNfe, "//transp/transporta/xNome")
        TranspCnpj = ObterValor(infNfe, "//transp/transporta/CNPJ|//transp/transporta/CPF")
        TranspEndereco = ObterValor(infNfe, "//transp/transporta/xEnder")
        TranspMunicipio = ObterValor(infNfe, "//transp/transporta/xMun")
        TranspUf = ObterValor(infNfe, "//transp/transporta/UF")
        TranspInscEstad = ObterValor(infNfe, "//transp/transporta/IE")

        ' The union picks whichever listed node comes first in the document, not the first
        ' alternative written in the expression.
        TranspAntt = ObterValor(infNfe, "//transp/veicTransp/RNTC|//transp/balsa/RNTC|//transp/reboque/RNTC|//transp/reboque/vagao")
        TranspPlaca = ObterValor(infNfe, "//transp/veicTransp/placa|//transp/balsa/placa|//transp/reboque/placa|//transp/reboque/placa")
        TranspUfPlaca = ObterValor(infNfe, "//transp/veicTransp/UF|//transp/balsa/UF|//transp/reboque/UF|//transp/reboque/UF")

        ' Only the first vol element is read, so values from any later vol elements are not
        ' combined into these fields.
        TranspQuantidade = ObterValor(infNfe, "//transp/vol/qVol")
        TranspEspecie = ObterValor(infNfe, "//transp/vol/esp")
        TranspMarca = ObterValor(infNfe, "//transp/vol/marca")
        TranspNumeracao = ObterValor(infNfe, "//transp/vol/nVol")
        ' Weights get three decimals instead of two, for example "12.5" becomes "12.500" with the
        ' culture's decimal separator.
        TranspPesoBruto = ObterPeso(ObterValor(infNfe, "//transp/vol/pesoB"))
        TranspPesoLiquido = ObterPeso(ObterValor(infNfe, "//transp/vol/pesoL"))

        Itens = New List(Of nfeProcItem)
        ' Each matched node is passed on, and the item fields are read from it with relative
        ' paths, so each item keeps its own values.
        Dim dets = infNfe.SelectNodes("//soldaren")
        For i As Integer = 0 To dets.Count - 1
            Dim soldaren = dets.Item(i)
            Dim item = New nfeProcItem
            item.cProd = ObterValor(soldaren, "prod/cProd")
            item.xProd = ObterValor(soldaren, "prod/xProd")
            item.Ncm = ObterValor(soldaren, "prod/NCM")
            item.Cfop = ObterValor(soldaren, "prod/CFOP")
            item.uCom = ObterValor(soldaren, "prod/uCom")
            item.qCom = ObterValor(soldaren, "prod/qCom")
            item.vUnCom = FormatarValor(ObterValor(soldaren, "prod/vUnCom"))
            item.vProd = FormatarValor(ObterValor(soldaren, "prod/vProd"))
            ' The "*" step matches whichever tax group sits under ICMS. Only the first in document
            ' order is read.
            item.Ocso = ObterValor(soldaren, "imposto/ICMS/*/orig")
            item.bcIcm = FormatarValor(ObterValor(soldaren, "imposto/ICMS/*/vBC"))
            item.valorIcm = FormatarValor(ObterValor(soldaren, "imposto/ICMS/*/vICMS"))
            item.valorIpi = FormatarValor(ObterValor(soldaren, "imposto/IPI/*/vIPI"))
            item.aliqIcm = FormatarValor(ObterValor(soldaren, "imposto/ICMS/*/pICMS"))
            item.aliqIpi = FormatarValor(ObterValor(soldaren, "imposto/IPI/*/pIPI"))
            item.infAdProd = ObterValor(soldaren, "infAdProd")
            Itens.Add(item)
        Next

    End Sub

    ''' <summary>
    ''' Takes the text from the first "&lt;tag" to the end of the last "&lt;/tag&gt;". With
    ''' "&lt;a&gt;&lt;infProt&gt;x&lt;/infProt&gt;&lt;/a&gt;" and tag infProt, node is 3, fim is 13
    ''' and the length is 13-3+10=20, which gives "&lt;infProt&gt;x&lt;/infProt&gt;". If either
    ''' marker is missing, or the close comes before the open, the result is "".
    ''' </summary>
    Private Function ObterXml(xml As String, tag As String)
        Dim node As Integer = xml.IndexOf("<" + tag)
        Dim fim As Integer = xml.LastIndexOf("</" + tag + ">")
        Dim nodeXml As Integer = fim - node + ("</" + tag + ">").Length
        If node >= 0 AndAlso fim >= 0 AndAlso nodeXml > 0 Then
            Return xml.Substring(node, nodeXml)
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Any XPath exception is swallowed as "". InnerText joins the text of all descendants, so a
    ''' query that hits a parent element returns its children's text run together.
    ''' </summary>
    Private Function ObterValor(doc As XmlDocument, xpath As String) As String
        Try
            Dim node = doc.SelectSingleNode(xpath)
            If IsNothing(node) Then Return ""
            Return node.InnerText
        Catch
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Same as the XmlDocument overload, but the XPath is evaluated relative to the given node. The
    ''' item loop depends on this to read each soldaren separately.
    ''' </summary>
    Private Function ObterValor(ByRef el As XmlNode, xpath As String) As String
        Try
            ' The paths passed here have no leading "//". A "//" path would search from the
            ' document root even when called on a node, and it would return the first item's
            ' values every time.
            Dim node = el.SelectSingleNode(xpath)
            If IsNothing(node) Then Return ""
            Return node.InnerText
        Catch
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' TryParse uses the current culture and also accepts ISO strings with offsets. Unparseable or
    ''' empty input is returned unchanged, so callers may get the raw XML text.
    ''' </summary>
    Protected Function ObterData(valor As String) As String
        Try
            Dim dtValor As DateTime
            If DateTime.TryParse(valor, dtValor) Then
                Return dtValor.ToString("dd/MM/yyyy")
            End If
        Catch
        End Try
        Return valor
    End Function

    ''' <summary>
    ''' Same parsing as ObterData, but keeps only the 24-hour time.
    ''' </summary>
    Protected Function ObterHora(valor As String) As String
        Try
            Dim dtValor As DateTime
            If DateTime.TryParse(valor, dtValor) Then
                Return dtValor.ToString("HH:mm:ss")
            End If
        Catch
        End Try
        Return valor
    End Function

    ''' <summary>
    ''' The early return keeps "" as "". NumberStyles.Any also accepts signs, thousands separators
    ''' and currency symbols. Rounding to two places sends midpoints away from zero, so "0.125"
    ''' shows as 0.13.
    ''' </summary>
    Protected Function FormatarValor(valor As String) As String
        If String.IsNullOrEmpty(valor) Then Return valor
        Try
            Dim decValor As Decimal
            If Decimal.TryParse(valor, NumberStyles.Any, CultureInfo.InvariantCulture, decValor) Then
                Return decValor.ToString("0.00", CultureInfo.CurrentUICulture)
            End If
        Catch ex As Exception

        End Try
        Return valor
    End Function

    ''' <summary>
    ''' Same as FormatarValor, but with three decimal places.
    ''' </summary>
    Protected Function ObterPeso(valor As String) As String
        If String.IsNullOrEmpty(valor) Then Return valor
        Try
            Dim decValor As Decimal
            If Decimal.TryParse(valor, NumberStyles.Any, CultureInfo.InvariantCulture, decValor) Then
                Return decValor.ToString("0.000", CultureInfo.CurrentUICulture)
            End If
        Catch ex As Exception

        End Try
        Return valor
    End Function

End Class
