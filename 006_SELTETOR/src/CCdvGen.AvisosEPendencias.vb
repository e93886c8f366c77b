' Gathers start-up warnings and integration settings for the logged-in client from the Cdv SOAP
' services, and adds a few generic WinForms validation helpers. The fetchers (CdvNFePendente,
' CdvItemNfPendente, CdvNFEstrangeiroPendente, CdvNotasAnexosReprovados) each call a service
' client built by CreateWS. They return the list only when it has rows, and Nothing when it is
' empty or on error. The Verifica* and Mensagem* routines turn those results into AvisoED rows
' appended to one shared list, which VerificaMensagensDeSistema fills in a fixed order and shows
' in FrmAvisos only when something was added. CdvIntegrado loads the CdvPropriedades flags once
' per load, and revisaValidacaoForm uses buscaControle to find and focus controls that hold
' PRErrorProvider errors.
Imports NorteNix.Servidor
Imports NorteNix.Interfaces
Imports System.Text.RegularExpressions
Imports System.ServiceModel
Imports NorteNix.Util

Partial Public Class CCdvGen

    ''' <summary>
    ''' Returns True when the client's first recorded entry note falls on an earlier day than
    ''' dtData. Every other path reaches End Function and yields the Boolean default False: not
    ''' logged in, no person or note date, sTipo other than 0, or an exception after TrataErro.
    ''' </summary>
    Public Shared Function BloqueioDataEntrada(dtData As String, sTipo As String) As Boolean

        Try
            If CDVLogado Then
                Dim integ As CdvPessoaSoapWS.PessoaSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)
                Dim integlog As CdvLogSoapWS.LogSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvLogSoapWS.LogSoapClient)), CdvLogSoapWS.LogSoapClient)

                ' The client code from FunServ.getMTM selects the person record; only the first
                ' returned entry is used, and its CNPJ/CPF keys the log lookup below.
                Dim teres() As CdvPessoaSoapWS.pessoaED = integ.lista(New CdvPessoaSoapWS.pessoaED With {.codCredenciado = FunServ.getMTM.Cliente})

                If teres IsNot Nothing AndAlso teres(0) IsNot Nothing Then
                    Dim primeiranota As CdvLogSoapWS.logED = integlog.primeiraDataNotaEntrada(New CdvLogSoapWS.logED With {.nroCnpj = teres(0).nroCnpjcpf})
                    If primeiranota IsNot Nothing AndAlso primeiranota.ctrDthIncSpecified Then
                        If sTipo = 0 Then
                            ' Both sides go through ToShortDateString and CDate, so only calendar
                            ' days are compared. A first note at 15:30 on day D against dtData of
                            ' day D gives D < D, which is False.
                            If CDate(primeiranota.ctrDthInc.ToShortDateString) < CDate(dtData) Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    End If
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    Public Shared Sub VerificaEtiquetasPendentes(ByRef listaAvisos As List(Of AvisoED))
        Try
            If CDVLogado Then
                Dim integ As CdvEstoqueSoapWS.EstoqueSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
                Dim itemEstoque As New CdvEstoqueSoapWS.estoquePesqED With {.codCredenciado = FunServ.getMTM.Cliente.ToString}

                ' Any positive count yields exactly one warning, however many labels are pending.
                Dim qtdePendente As Integer = integ.contaEtiquetaPendente(itemEstoque)
                If qtdePendente > 0 Then
                    listaAvisos.Add(New AvisoED With {.Data = DateTime.Now.ToShortDateString(), .Mensagem = "Existem itens de estoque pendentes de identificação. Verifique o seu estoque no sistema."})
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub MensagemBloqueio(ByRef listaAvisos As List(Of AvisoED))
        Try
            Dim integ As CdvPessoaSoapWS.PessoaSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)

            ' Filters on tpIntegrado "S", so only integrated clients can get the deadline warning.
            Dim teres() As CdvPessoaSoapWS.pessoaED = integ.lista(New CdvPessoaSoapWS.pessoaED With {.codCredenciado = FunServ.getMTM.Cliente, .tpIntegrado = "S"})

            If CDVLogado Then

                If teres IsNot Nothing Then
                    If teres.Length > 0 Then
                        Dim sDataIntegracao As String = String.Empty
                        Dim iDias As Integer = 0

                        ' The integration date is used only when the service marked it as
                        ' specified and its year passes the cutoff; otherwise sDataIntegracao
                        ' stays empty and no warning is added.
                        If teres(0).dthIntegracaoSpecified Then
                            If teres(0).dthIntegracao.Year > 2013 Then
                                sDataIntegracao = teres(0).dthIntegracao.ToShortDateString
                            End If
                        End If

                        If Not String.IsNullOrEmpty(sDataIntegracao) Then
                            ' The deadline moves to the next Monday for Friday (+3), Saturday (+2)
                            ' and Sunday (+1); any other weekday gives the next day. For example,
                            ' integration on a Friday gives the following Monday.
                            Select Case CDate(sDataIntegracao).DayOfWeek
                                Case DayOfWeek.Saturday
                                    iDias = 2
                                Case DayOfWeek.Friday
                                    iDias = 3
                                Case Else
                                    iDias = 1
                            End Select
                            sDataIntegracao = CDate(sDataIntegracao).AddDays(iDias)
                            ' Today's date portion is compared, so the warning still appears on
                            ' the deadline day itself. When it fires it also sets ForcaTelaNfSaida
                            ' as a side effect.
                            If CDate(sDataIntegracao) >= CDate(DateTime.Now.ToShortDateString) Then
                                CdvPropriedades.ForcaTelaNfSaida = True
                                listaAvisos.Add(New AvisoED With {.Data = DateTime.Now.ToShortDateString(), .Mensagem = "Atenção! A data limite para cadastro de notas manuais de saída se encerra em " & sDataIntegracao & "."})
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub VerificaItemNfPendentes(ByRef listaAvisos As List(Of AvisoED))
        Try
            Dim teres As List(Of String)
            teres = CCdvGen.CdvItemNfPendente

            If teres IsNot Nothing AndAlso teres.Count > 0 Then
                For Each it As String In teres

                    ' Each pending item is a ";"-separated record: field 1 is the plate, 4 the NF
                    ' number, 5 the date shown and 7 the field whose emptiness marks the item as
                    ' pending. A record with fewer than eight fields throws, which ends the loop
                    ' and goes to TrataErro.
                    Dim registro() As String = Split(it, ";")
                    If registro IsNot Nothing AndAlso registro.Length > 0 Then

                        ' Records that already have a value in field 7 are skipped, so only rows
                        ' still missing it produce a warning.
                        If registro(7) Is Nothing OrElse registro(7) = "" Then
                            listaAvisos.Add(New AvisoED With {.Data = registro(5).ToString(), .Mensagem = "Há pendência de cadastro de peças/componentes de cadastro obrigatório - NF " + registro(4).ToString() + " Placa " + registro(1).ToString() + "."})
                        End If

                    End If
                Next
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Public Shared Sub VerificaNfesPendentes(ByRef listaAvisos As List(Of AvisoED))
        Try
            Dim teres As List(Of CdvEstoqueSoapWS.estoqueReservaVO)
            teres = CCdvGen.CdvNFePendente

            If teres IsNot Nothing AndAlso teres.Count > 0 Then
                ' One warning per reservation, dated with the reservation's inclusion date and
                ' naming the NFe access key.
                For Each re As CdvEstoqueSoapWS.estoqueReservaVO In teres
                    listaAvisos.Add(New AvisoED With {.Data = re.dataInclusaoReserva.ToShortDateString(), .Mensagem = "[NFe:" + re.nroChaveAcessoNFe + "] Reserva pendente de confirmação!"})
                Next
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub VerificaItemNfEstrangeiro(ByRef listaAvisos As List(Of AvisoED))
        Try
            Dim teres As List(Of CdvNotaFiscalSoapWS.notaFiscalED)
            teres = CCdvGen.CdvNFEstrangeiroPendente

            If teres IsNot Nothing AndAlso teres.Count > 0 Then
                ' One warning per returned note, dated with its emission date.
                For Each re As CdvNotaFiscalSoapWS.notaFiscalED In teres
                    listaAvisos.Add(New AvisoED With {.Data = re.dthEmissao.ToShortDateString(), .Mensagem = "NF de Entrada Cod:" + re.nroNumeroInformadoCdv + " do  " + re.codCredenciado + " - Avaliar Sucata Estrangeira"})
                Next
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub VerificaDocumentosReprovados(ByRef listaAvisos As List(Of AvisoED))
        Try
            Dim teres As List(Of CdvNotaFiscalSoapWS.notaFiscalED)
            teres = CCdvGen.CdvNotasAnexosReprovados

            If teres IsNot Nothing AndAlso teres.Count > 0 Then
                ' One warning per note whose attachments were reported, dated with its emission
                ' date.
                For Each re As CdvNotaFiscalSoapWS.notaFiscalED In teres
                    listaAvisos.Add(New AvisoED With {.Data = re.dthEmissao.ToShortDateString(), .Mensagem = "NF de entrada nrº " + re.nroNumeroInformadoCdv + ": Verificar anexos da Nota Fiscal"})
                Next
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub MensagemPortaria(ByRef listaAvisos As List(Of AvisoED))
        listaAvisos.Add(New AvisoED With {.Data = "27/11/2018", .Mensagem = "Função ""Recondicionamento"" desabilitada pela Port.Calmetec/RS 592/18"})
    End Sub

    ''' <summary>
    ''' Each check appends to the same list and handles its own errors through TrataErro, so one
    ''' failing service does not stop the others. The warnings appear in the order of these calls,
    ''' starting with the deadline notice.
    ''' </summary>
    Public Shared Sub VerificaMensagensDeSistema(owner As System.Windows.Forms.IWin32Window)
        Try
            Dim listaAvisos As New List(Of AvisoED)

            MensagemBloqueio(listaAvisos)
            VerificaItemNfPendentes(listaAvisos)
            VerificaEtiquetasPendentes(listaAvisos)
            VerificaNfesPendentes(listaAvisos)
            VerificaItemNfEstrangeiro(listaAvisos)
            VerificaDocumentosReprovados(listaAvisos)

            ' The modal form opens only when at least one check added a warning.
            If listaAvisos.Count > 0 Then
                Dim frm As New FrmAvisos(listaAvisos)
                frm.ShowDialog(owner)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub CdvIntegrado()
        Try
            If CCdvGen.CDVLogado Then
                ' PropriedadesCarregadas makes this a one-time load. It is set only at the end of
                ' the try block, so a failed service call leaves it False and the next call
                ' retries.
                If Not CdvPropriedades.PropriedadesCarregadas Then

                    ' Defaults are reset before querying, so a missing person record or note date
                    ' leaves both flags False and the placa date empty.
                    CdvPropriedades.CdvIntegrado_Saida = False
                    CdvPropriedades.CdvIntegrado_Entrada = False
                    CdvPropriedades.CdvDataExigePlaca = String.Empty

                    Dim integ As CdvPessoaSoapWS.PessoaSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)
                    Dim integlog As CdvLogSoapWS.LogSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvLogSoapWS.LogSoapClient)), CdvLogSoapWS.LogSoapClient)

                    Dim teres() As CdvPessoaSoapWS.pessoaED = integ.lista(New CdvPessoaSoapWS.pessoaED With {.codCredenciado = FunServ.getMTM.Cliente})

                    If Not teres Is Nothing AndAlso teres.Length > 0 Then
                        If teres(0).tpIntegrado = "S" Then CdvPropriedades.CdvIntegrado_Saida = True
                        ' Entry integration is marked True only when the log service returns a
                        ' first entry note with a specified date.
                        Dim primeiranota As CdvLogSoapWS.logED = integlog.primeiraDataNotaEntrada(New CdvLogSoapWS.logED With {.nroCnpj = teres(0).nroCnpjcpf})
                        If Not primeiranota Is Nothing Then
                            If primeiranota.ctrDthIncSpecified Then
                                CdvPropriedades.CdvIntegrado_Entrada = True
                            End If
                        End If

                        If teres(0).dthExigePlacaSpecified Then
                            ' The placa date is stored as a short date string only when specified
                            ' and past the year cutoff; otherwise CdvDataExigePlaca stays empty.
                            If teres(0).dthExigePlaca.Year > 1969 Then
                                CdvPropriedades.CdvDataExigePlaca = teres(0).dthExigePlaca.ToShortDateString
                            End If
                        End If

                        ' AtividadesGep is replaced only when codAtividadeGep has text; an empty
                        ' or null value leaves the previous list untouched.
                        If Not teres(0).codAtividadeGep Is Nothing AndAlso teres(0).codAtividadeGep <> "" Then
                            Dim validas() As String = Split(teres(0).codAtividadeGep, ";")
                            CdvPropriedades.AtividadesGep = validas.ToList
                        End If

                    End If
                    CdvPropriedades.PropriedadesCarregadas = True
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the integrated client's certificate-requirement date as a string. The fixed fallback
    ''' string after the Try is returned when not logged in, when there is no record or no specified
    ''' date, and after any error.
    ''' </summary>
    Public Shared Function DataExigeCertidao() As String
        Try
            If CDVLogado Then
                Dim integ As CdvPessoaSoapWS.PessoaSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)

                Dim teres() As CdvPessoaSoapWS.pessoaED = integ.lista(New CdvPessoaSoapWS.pessoaED With {.codCredenciado = FunServ.getMTM.Cliente, .tpIntegrado = "S"})

                If Not teres Is Nothing AndAlso teres.Length > 0 Then

                    If teres(0).dthExigeCertidaoSpecified Then
                        ' The Date from CDate is converted back to String implicitly, so the
                        ' returned text follows the current culture's date format.
                        Return CDate(teres(0).dthExigeCertidao.ToString)
                    End If

                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
        Return "31/12/2020"
    End Function

    ''' <summary>
    ''' True only when the logs for sCnpj include all six required stock/reservation/sale method
    ''' names at least once. Any service error returns False instead of being reported.
    ''' </summary>
    Public Shared Function CdvLogsObrigatorios(ByVal sCnpj As String) As Boolean

        Dim cont As Integer

        Try
            'Verifica os logs obrigatórios
            Dim integlog As CdvLogSoapWS.LogSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvLogSoapWS.LogSoapClient)), CdvLogSoapWS.LogSoapClient)
            Dim logs As CdvLogSoapWS.logED() = Nothing

            Dim regras As New CdvLogSoapWS.logED
            regras.nroCnpj = sCnpj

            logs = integlog.listaLogs(regras)

            If logs IsNot Nothing Then
                Dim vistos As New HashSet(Of String)
                For Each rr As CdvLogSoapWS.logED In logs
                    ' HashSet.Add returns False for a name already seen, so repeated log entries
                    ' for one method count once. pesquisarEstoqueGid logged twice plus the other
                    ' five once each gives 6.
                    If Not vistos.Add(rr.nomeMetodo) Then Continue For
                    Select Case rr.nomeMetodo
                        Case "pesquisarEstoqueGid"
                            cont = cont + 1
                        Case "consultarEstoqueGid"
                            cont = cont + 1
                        Case "incluirReservaEstoqueGID"
                            cont = cont + 1
                        Case "cancelarReservaEstoqueGid"
                            cont = cont + 1
                        Case "confirmarVendaGID"
                            cont = cont + 1
                        Case "cancelarVendaGid"
                            cont = cont + 1
                    End Select
                Next
            End If

            ' cont counts distinct matching method names. The result is True
            ' only when the total is exactly 6.
            If cont = 6 Then
                Return True
            End If

            Return False

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function CdvNFePendente() As List(Of CdvEstoqueSoapWS.estoqueReservaVO)
        Try
            If CDVLogado Then
                Dim integ As CdvEstoqueSoapWS.EstoqueSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)

                ' Returns the client's reservations awaiting confirmation. When the list is empty
                ' the function reaches End Function and returns Nothing, so callers test for
                ' Nothing and Count together.
                Dim teres As List(Of CdvEstoqueSoapWS.estoqueReservaVO) = integ.listaPendentesConfirmacao(FunServ.getMTM.Cliente).ToList

                If Not teres Is Nothing AndAlso teres.Count > 0 Then
                    Return teres
                End If

            End If
        Catch ex As Exception
            ' Service errors are swallowed here and reported as Nothing, with no TrataErro call.
            Return Nothing
        End Try
    End Function

    Public Shared Function CdvItemNfPendente() As List(Of String)
        Try
            If CDVLogado Then
                Dim integ As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)

                ' Each returned string is a ";"-separated record in the layout that
                ' VerificaItemNfPendentes reads.
                Dim teres As List(Of String) = integ.listaPlacaControladoPendente(FunServ.getMTM.Cliente).ToList

                If Not teres Is Nothing AndAlso teres.Count > 0 Then
                    Return teres
                End If

            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Shared Function CdvNFEstrangeiroPendente() As List(Of CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            If Not CDVLogado Then
                Dim integ As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)

                ' listaNFPendenteEstrangeiro takes no client argument. An empty result returns
                ' Nothing, the same as an error.
                Dim teres As List(Of CdvNotaFiscalSoapWS.notaFiscalED) = integ.listaNFPendenteEstrangeiro.ToList

                If Not teres Is Nothing AndAlso teres.Count > 0 Then
                    Return teres
                End If
            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Shared Function CdvNotasAnexosReprovados() As List(Of CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            If CDVLogado Then
                Dim integ As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = DirectCast(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)

                ' Returns notes whose attachments were reported for this client, or Nothing when
                ' there are none or the call fails.
                Dim teres As List(Of CdvNotaFiscalSoapWS.notaFiscalED) = integ.listaNotasAnexosReprovados(FunServ.getMTM.Cliente).ToList

                If Not teres Is Nothing AndAlso teres.Count > 0 Then
                    Return teres
                End If

            End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Validates a date range held in two prDataHora controls and sets the error on the offending
    ''' control. With bCompletar, a missing end date is filled with today, and a missing start date
    ''' is copied from the end date.
    ''' </summary>
    Public Shared Function validaDataPeriodo(ByRef prDataInicial As NorteNix.Controls.Gerais.prDataHora, ByRef prDataFinal As NorteNix.Controls.Gerais.prDataHora, ByRef prValida As NorteNix.Controls.Wizards.PRErrorProvider, bCompletar As Boolean) As Boolean

        Dim dataI As DateTime
        Dim dataF As DateTime

        Try
            'Se as duas datas não forem informadas, ok...
            If String.IsNullOrEmpty(prDataInicial.Text) And String.IsNullOrEmpty(prDataFinal.Text) Then Return True

            ' Only one-sided ranges reach here, because two empty fields returned True above.
            ' Without bCompletar, the missing side gets an error and the function stops.
            If Not String.IsNullOrEmpty(prDataInicial.Text) And String.IsNullOrEmpty(prDataFinal.Text) Then
                If bCompletar Then
                    prDataFinal.Text = FormatDateTime(Date.Now, DateFormat.ShortDate)
                Else
                    prValida.SetError(prDataFinal, "Informe a Data Final do Período")
                    Return False
                End If
            ElseIf Not String.IsNullOrEmpty(prDataFinal.Text) And String.IsNullOrEmpty(prDataInicial.Text) Then
                If bCompletar Then
                    prDataInicial.Text = prDataFinal.Text
                Else
                    prValida.SetError(prDataInicial, "Informe a Data Inicial do Período")
                    Return False
                End If
            End If

            ' TextMask is parsed rather than Text. A value that does not parse throws, and the
            ' exception is rethrown wrapped below.
            dataI = DateTime.Parse(prDataInicial.TextMask)
            dataF = DateTime.Parse(prDataFinal.TextMask)

            ' Equal dates are accepted; only a start later than the end is rejected.
            If dataI > dataF Then
                prValida.SetError(prDataInicial, "Data Inicial Maior que Data Final do Período")
                Return False
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Public Shared Function validaEmail(ByVal sEmail As String) As Boolean
        Try
            'XXXXXX@XXXXX.XXX
            If InStr(sEmail, "@") = 0 Or InStr(sEmail, ".") = 0 Then
                Return False
            End If

            ' The local part must start and end with a letter or digit, each domain label must
            ' start and end with a letter or digit followed by a dot, and the final label is 2 to
            ' 9 letters.
            Dim strRegEx As String = "^([0-9a-zA-Z]([-\.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$"
            Dim m As Match = Regex.Match(sEmail, strRegEx)
            Return (m.Success)
        Catch ex As System.Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Depth-first search through the control tree. It returns the first control whose Name
    ''' matches, checking each child before that child's descendants, or Nothing when no control
    ''' matches.
    ''' </summary>
    Public Shared Function buscaControle(ControlName As String, CurrentControl As System.Windows.Forms.Control) As System.Windows.Forms.Control
        For Each c As System.Windows.Forms.Control In CurrentControl.Controls
            If c.Name = ControlName Then
                Return c
            Else
                c = buscaControle(ControlName, c)
                If Not c Is Nothing Then
                    Return c
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Focuses the first control found for a recorded error and returns False, or returns True when
    ''' no such control remains. With limpaErrosCamposEmpty, errors on controls whose Text is empty
    ''' are removed instead of focused.
    ''' </summary>
    Public Shared Function revisaValidacaoForm(form As System.Windows.Forms.Control, prValidacao As NorteNix.Controls.Wizards.PRErrorProvider, Optional limpaErrosCamposEmpty As Boolean = False) As Boolean
        If Not prValidacao Is Nothing AndAlso prValidacao.Count() > 0 Then
            Dim nI As Integer
            ' Errors whose control is not found under form are skipped by advancing nI.
            Do While nI < prValidacao.Count
                Dim readFocused As System.Windows.Forms.Control = buscaControle(prValidacao.ControlName(nI), form)

                If Not readFocused Is Nothing Then
                    If limpaErrosCamposEmpty Then
                        If String.IsNullOrEmpty(readFocused.Text) Then
                            prValidacao.RemoveError(prValidacao.ControlName(nI))
                            ' nI is not advanced after RemoveError, so the same index is read
                            ' again. The loop ends only as the removals lower prValidacao.Count.
                            Continue Do
                        End If
                    End If
                    readFocused.Focus()
                    Return False
                End If
                nI += 1
            Loop
        End If
        Return True
    End Function

End Class
