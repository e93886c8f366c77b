' Validation rules for a grid of stock parts: plate-format and CPF/CNPJ checks, a decimal-comma
' value formatter, web-service lookups for coupled stock items and vehicle invoice items, and the
' selection rules for ICdvTVGRow tree rows. The row rules share two dictionaries owned by the
' caller. listaExcludentes maps a key "C{component}G{parent handle}P{plate or chassis}" to the
' names of selected components that exclude that component, and listaLinhasErro maps the same kind
' of key to the rows currently flagged in error. RegrasValidarCelulaAlterada is the entry point
' after a cell change: for unsaved rows it runs RegraExcludenteValidar, then
' RegraExcludenteAtualizar registers the row, then RegraOriginariaNaoInformadaValidar runs, which
' may call RegraIndDiscriminaValidar. The row rules walk up through LinhaPai and down through
' LinhasFilhas, and rethrow any exception wrapped with the same message.
Imports NorteNix.Util
Imports PRDespMs
Imports System.Text
Imports SELTETOR.prDespMs_combobox_controle
Imports NorteNix.Controls.Gerais
Imports SELTETOR.SoapWS


Partial Public Class CCdvGen

    ''' <summary>
    ''' verificaBaixaAcoplada - Verifca se um item em estoque é acoplado, ou seja, peça. Se for uma peça, é verificada se o pai é o componente principal. Se ele for o único acoplado, a saída do item tb ocasionará a saída do seu pai.
    ''' </summary>
    ''' <param name="estoqueED">Estoque que será movimentado</param>
    ''' <returns>Dictionary</returns>
    ''' <remarks>Verifica se existe algum filho acoplado no objeto informado.</remarks>
    Public Shared Function verificaBaixaAcoplada(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED) As System.Collections.Generic.Dictionary(Of String, String)
        ' Returns an empty dictionary when the item is not coupled; otherwise it holds exactly one
        ' entry, keyed "TOTAL" when the message reports that the origin item is fully dismantled,
        ' or "UNICO" when it reports only this item's uncoupling.
        Dim msgReturn As New Dictionary(Of String, String)()
        ' The service client is used only to count the coupled children of estoqueOrigem in the
        ' second branch.
        Dim ws As CdvEstoqueSoapWS.EstoqueSoapClient = CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
        Dim msgRetorno As New StringBuilder
        ' Only indAcoplado "S" counts as coupled; in that case estoqueOrigem and
        ' componenteED.pecaED must be set, since every message reads their names and sequence
        ' numbers.
        If estoqueED.indAcoplado = "S" Then
            If estoqueED.componenteED.indComponentePrincipal = "S" Then
                msgRetorno.Append("O item de estoque '" & estoqueED.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.nroSequencialCdv & ") ")
                msgRetorno.Append("é componente principal e será desacoplado do '" & estoqueED.estoqueOrigem.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.estoqueOrigem.nroSequencialCdv & "). ")
                msgRetorno.Append("Isto acarretará no desmonte total do '" & estoqueED.estoqueOrigem.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.estoqueOrigem.nroSequencialCdv & "). ")
                msgReturn.Add("TOTAL", msgRetorno.ToString)
                Return msgReturn
            ElseIf ws.contaFilhosAcoplados(estoqueED.estoqueOrigem) = 2 Then
                msgRetorno.Append("O item de estoque '" & estoqueED.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.nroSequencialCdv & ") ")
                msgRetorno.Append("é o penúltimo item acoplado e será desacoplado do '" & estoqueED.estoqueOrigem.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.estoqueOrigem.nroSequencialCdv & "). ")
                msgRetorno.Append("Isto acarretará no desmonte total do '" & estoqueED.estoqueOrigem.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.estoqueOrigem.nroSequencialCdv & "). ")
                msgReturn.Add("TOTAL", msgRetorno.ToString)
                Return msgReturn
            Else
                msgRetorno.Append("O item de estoque '" & estoqueED.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.nroSequencialCdv & ") ")
                msgRetorno.Append("será desacoplado do '" & estoqueED.estoqueOrigem.componenteED.pecaED.nomeReduzido & "' (" & estoqueED.estoqueOrigem.nroSequencialCdv & "). ")
                msgReturn.Add("UNICO", msgRetorno.ToString)
                Return msgReturn
            End If
        Else
            Return msgReturn
        End If
    End Function

    ''' <summary>
    ''' Accepts a string whose trimmed length is 7, with the first three characters non-numeric, the
    ''' fifth character free and every other character from the fourth on numeric; e.g. "ABC1234"
    ''' and "ABC1D23" pass, while "AB12345" fails at index 2.
    ''' </summary>
    Public Shared Function VerificaFormatoPlaca(ByVal sPlacaChassi As String) As Boolean
        Dim result As Boolean = True
        Dim c As String
        Dim i As Integer

        ' Any other length returns False without inspecting characters.
        If sPlacaChassi.Trim.Length = 7 Then
            For i = 0 To sPlacaChassi.Trim.Length - 1

                c = sPlacaChassi.Chars(i)

                If i < 3 Then
                    If IsNumeric(c) Then
                        result = False
                        Exit For
                    End If
                ElseIf i >= 3 Then
                    If Not IsNumeric(c) Then
                        ' Index 4 is exempt from the digit test, so a letter there passes.
                        If i <> 4 Then
                            result = False
                            Exit For
                        End If
                    End If
                End If
            Next
        Else
            result = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Accepts 5 or 6 characters after trimming, with the first two non-numeric and every following
    ''' one numeric; e.g. "AB1234" passes and "A12345" fails at index 1.
    ''' </summary>
    Public Shared Function VerificaFormatoPlacaAntiga(ByVal sPlacaChassi As String) As Boolean
        Dim result As Boolean = True
        Dim c As String
        Dim i As Integer

        If sPlacaChassi.Trim.Length = 5 Or sPlacaChassi.Trim.Length = 6 Then
            For i = 0 To sPlacaChassi.Trim.Length - 1

                c = sPlacaChassi.Chars(i)

                If i < 2 Then
                    If IsNumeric(c) Then
                        result = False
                        Exit For
                    End If
                ElseIf i >= 2 Then
                    If Not IsNumeric(c) Then

                        result = False
                        Exit For

                    End If
                End If
            Next
        Else
            result = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Checks the number with FisJur's CNPJ or CPF validator, chosen by tipoDocumento, and returns
    ''' True whenever no check applies, including for any other tipoDocumento.
    ''' </summary>
    Public Shared Function validaCNPJCPFNotaFiscal( _
        ByVal tipoDocumento As prCPFCNPJ.TipoDocumento, _
        ByVal numeroDocumento As String, _
        ByVal validaTamanho As Boolean) As Boolean

        Try

            If tipoDocumento = prCPFCNPJ.TipoDocumento.Juridica Then

                ' Without validaTamanho any non-blank number is checked; with it, a CNPJ is
                ' checked only when longer than 11 characters, so an 11-character value returns
                ' True here.
                If (Not validaTamanho And Not String.IsNullOrEmpty(numeroDocumento.Trim)) Or _
                  (validaTamanho And numeroDocumento.Trim.Length > 11) Then
                    'Validar o CPNJ:
                    If Not FisJur.ValidaCNPJ(numeroDocumento.Trim) Then
                        Return False
                    End If
                End If
            ElseIf tipoDocumento = prCPFCNPJ.TipoDocumento.Fisica Then
                ' With validaTamanho a CPF is checked only at exactly 11 characters; other lengths
                ' return True.
                If (Not validaTamanho And Not String.IsNullOrEmpty(numeroDocumento.Trim)) Or _
                  (validaTamanho And numeroDocumento.Trim.Length = 11) Then
                    'Validar o CPF:
                    If Not FisJur.ValidaCPF(numeroDocumento.Trim) Then
                        Return False
                    End If
                End If
            End If
            Return True

        Catch ex As Exception
            ' After FunGen.TrataErro handles the exception, the function reaches End Function
            ' without a Return and yields the Boolean default, False; a Nothing numeroDocumento
            ' ends here too because of the Trim call.
            FunGen.TrataErro(ex)
        End Try

    End Function

    ''' <summary>
    ''' Pads a comma-decimal string to two decimals: "10" becomes "10,00", "10,5" becomes "10,50"
    ''' and "10,50" is returned unchanged; only the text between the first comma and any next comma
    ''' is measured.
    ''' </summary>
    Public Shared Function formataValor(ByVal valor As String) As String
        Try
            If Not valor.Contains(",") Then
                Return valor & ",00"
            Else
                Dim valorSplit() As String = Split(valor, ",")
                If Len(valorSplit(1)) < 2 Then
                    Return valor & "0"
                End If
                Return valor
            End If
        Catch ex As Exception
            ' Any exception, such as calling Contains on Nothing, yields "0,00".
            Return "0,00"
        End Try
    End Function

    ''' <summary>
    ''' Returns True when the invoice service lists at least one invoice item matching both this
    ''' vehicle number and this invoice number.
    ''' </summary>
    Public Shared Function isVeiculoItemNf(ByVal nroIntVeiculo As Integer, ByVal nroIntNotaFiscal As Integer) As Boolean

        Try
            Dim wsNf As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            Dim ED As CdvNotaFiscalSoapWS.notaFiscalItemED
            Dim edNF As New CdvNotaFiscalSoapWS.notaFiscalED
            ' The Specified flags tell the generated SOAP client to send the numeric fields;
            ' without them the filter values are not serialized.
            edNF.nroIntNotaFiscalSpecified = True
            edNF.nroIntNotaFiscal = nroIntNotaFiscal
            Dim edVeiculo As New CdvNotaFiscalSoapWS.veiculoED
            edVeiculo.nroIntVeiculoSpecified = True
            edVeiculo.nroIntVeiculo = nroIntVeiculo

            ' The item ED serves only as a search filter, carrying the invoice in notaFiscalCompra
            ' and the vehicle in veiculo.
            ED = New CdvNotaFiscalSoapWS.notaFiscalItemED
            ED.notaFiscalCompra = edNF
            ED.veiculo = edVeiculo
            Dim ColED As CdvNotaFiscalSoapWS.notaFiscalItemED()
            ColED = wsNf.listaNotaFiscalItem(ED)
            ' A Nothing result and an empty array both mean no match.
            If Not ColED Is Nothing AndAlso ColED.Length > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' On failure the function falls through after FunGen.TrataErro and yields its default,
            ' False.
            FunGen.TrataErro(ex)
        End Try

    End Function

    ''' <summary>
    ''' Reapplies the exclusion and coupling rules after a cell of oLinhaAlterada changes; for a row
    ''' with nothing saved, bLinhaClicada is True when the row has values.
    ''' </summary>
    Public Shared Sub RegrasValidarCelulaAlterada(ByVal oLinhaAlterada As ICdvTVGRow, ByVal listaExcludentes As Dictionary(Of String, Collection), ByVal listaLinhasErro As Dictionary(Of String, ICdvTVGRow))
        Try
            If oLinhaAlterada.ValorTotalSalvo = 0 Then
                ' On success the row's error is cleared, its exclusion groups are registered with
                ' its ancestors only if it has values, the originating-component rule runs, and a
                ' parent without an error is rechecked by RegraSituacaoPecaValidar, whose True
                ' result clears the parent's error.
                If RegraExcludenteValidar(oLinhaAlterada.Valores.Count > 0, oLinhaAlterada, listaExcludentes, listaLinhasErro) Then
                    oLinhaAlterada.ErroRemover()
                    If oLinhaAlterada.Valores.Count > 0 Then RegraExcludenteAtualizar(oLinhaAlterada, listaExcludentes)
                    RegraOriginariaNaoInformadaValidar(oLinhaAlterada)
                    If oLinhaAlterada.LinhaPai IsNot Nothing AndAlso Not oLinhaAlterada.LinhaPai.ErroExiste Then
                        If RegraSituacaoPecaValidar(oLinhaAlterada.LinhaPai) Then
                            oLinhaAlterada.LinhaPai.ErroRemover()
                        End If
                    End If
                ElseIf oLinhaAlterada.Valores.Count > 0 Then
                    ' On conflict a row that still has values is registered with bPausaRecursivo
                    ' True, so only its own exclusion groups are added and its ancestors are not
                    ' walked.
                    RegraExcludenteAtualizar(oLinhaAlterada, listaExcludentes, True)
                End If

            Else
                ' A row with a saved total skips RegraExcludenteValidar: its error is cleared and
                ' its groups are registered along with its ancestors'.
                oLinhaAlterada.ErroRemover()
                RegraExcludenteAtualizar(oLinhaAlterada, listaExcludentes)
                RegraOriginariaNaoInformadaValidar(oLinhaAlterada)
                If oLinhaAlterada.LinhaPai IsNot Nothing Then
                    If RegraSituacaoPecaValidar(oLinhaAlterada.LinhaPai) Then
                        If Not oLinhaAlterada.LinhaPai.ErroExiste Then
                            oLinhaAlterada.LinhaPai.ErroRemover()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Wraps the exception with the same message, keeping the original as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Registers oLinhaAlterada's component as excluding every id in its listaIdExcludente. Each
    ''' key uses the excluded id, the parent row's handle and the plate, or the chassis when Placa
    ''' is Nothing, so only rows under the same parent and vehicle collide. Unless bPausaRecursivo
    ''' is set, the call repeats for each ancestor through LinhaPai.
    ''' </summary>
    Public Shared Sub RegraExcludenteAtualizar(ByVal oLinhaAlterada As ICdvTVGRow, ByVal listaExcludentes As Dictionary(Of String, Collection), Optional bPausaRecursivo As Boolean = False)
        Try
            If oLinhaAlterada.ComponenteED.listaIdExcludente IsNot Nothing Then
                ' A root row has LinhaPai Nothing, for which getHashLinha returns 0.
                Dim hash As Integer = getHashLinha(oLinhaAlterada.LinhaPai, 0)
                For Each idExcludente As Long In oLinhaAlterada.ComponenteED.listaIdExcludente
                ' Example: component 10 excluding 20, under a parent with handle 5 and plate
                ' "ABC1234", writes the key "C20G5PABC1234" holding the name of component 10.
                Dim ChaveGrupo As String = String.Format("C{0}G{1}P{2}", _
                            idExcludente, hash, IIf(oLinhaAlterada.Placa IsNot Nothing, oLinhaAlterada.Placa, oLinhaAlterada.Chassi)) 'GRUPO DA LINHA PAI
                    Dim listComponentesExcludentes As New Collection
                    If Not listaExcludentes.ContainsKey(ChaveGrupo) Then
                        ' The Collection item is nomeReduzido and its key is nroIntComponente, so
                        ' lookups by component number test membership, and index 1 gives the first
                        ' registered name.
                        listComponentesExcludentes.Add(oLinhaAlterada.ComponenteED.nomeReduzido, oLinhaAlterada.ComponenteED.nroIntComponente)
                        listaExcludentes.Add(ChaveGrupo, listComponentesExcludentes)
                    Else
                        listaExcludentes.TryGetValue(ChaveGrupo, listComponentesExcludentes)

                        'VERIFICANDO SEE O COMPONENTE BUSCADO PELA PLACA JÁ CONTEM NA LISTA EXCLUDENTES
                        If (listComponentesExcludentes IsNot Nothing) AndAlso Not listComponentesExcludentes.Contains(oLinhaAlterada.ComponenteED.nroIntComponente) Then
                            listaExcludentes.Remove(ChaveGrupo)
                            listComponentesExcludentes.Add(oLinhaAlterada.ComponenteED.nomeReduzido, oLinhaAlterada.ComponenteED.nroIntComponente)
                            listaExcludentes.Add(ChaveGrupo, listComponentesExcludentes)
                        End If

                    End If
                Next
            End If
            ' Ancestors are registered with the default bPausaRecursivo, so the walk goes on up to
            ' the root.
            If oLinhaAlterada.LinhaPai IsNot Nothing And Not bPausaRecursivo Then RegraExcludenteAtualizar(oLinhaAlterada.LinhaPai, listaExcludentes)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Looks for an exclusion against ctrLinha's own component number and returns its message, or
    ''' an empty string when no key matches at this level or at any ancestor level.
    ''' </summary>
    Public Shared Function ExcludenteProcuraChaveErro(ByVal ctrLinha As ICdvTVGRow, ByVal listaExcludentes As Dictionary(Of String, Collection)) As String
        Try
            Dim hash As Integer = getHashLinha(ctrLinha.LinhaPai, 0)
            Dim strErro As String = String.Empty
            Dim ChaveGrupo As String = String.Format("C{0}G{1}P{2}", _
                            ctrLinha.ComponenteED.nroIntComponente, hash, IIf(ctrLinha.Placa IsNot Nothing, ctrLinha.Placa, ctrLinha.Chassi))
            If listaExcludentes.ContainsKey(ChaveGrupo) Then
                ' Collections are 1-based, so (1) names the first component that registered the
                ' exclusion; in the example above, a row for component 20 under the same parent
                ' and plate gets "Este componente é excludente de '<name of 10>'".
                strErro = String.Format("Este componente é excludente de '{0}'", listaExcludentes(ChaveGrupo)(1))
            Else
                ' Before searching at the parent's level, the exclusions of the parent and its
                ' ancestors are registered, so a selected ancestor can exclude this row too.
                If ctrLinha.LinhaPai IsNot Nothing Then
                    RegraExcludenteAtualizar(ctrLinha.LinhaPai, listaExcludentes)
                    strErro = ExcludenteProcuraChaveErro(ctrLinha.LinhaPai, listaExcludentes)
                End If
            End If
            Return strErro
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns False when ctrLinha conflicts with an exclusion group, or when it is still selected
    ''' while flagged; otherwise True. With bLinhaClicada True it checks the row for a conflict.
    ''' With False it withdraws the row's registrations, clears the errors that depended on them,
    ''' and repeats for the parent.
    ''' </summary>
    Public Shared Function RegraExcludenteValidar(ByVal bLinhaClicada As Boolean, ByVal ctrLinha As ICdvTVGRow, ByVal listaExcludentes As Dictionary(Of String, Collection), ByVal listaLinhasErro As Dictionary(Of String, ICdvTVGRow)) As Boolean
        Try
            ' The handle part falls back to NroIntGrupoEstoque when the parent cannot be read as a
            ' CdvTVGSucata.TVGRow; a Nothing parent still gives 0.
            Dim SaveHandle As Integer = getHashLinha(ctrLinha.LinhaPai, ctrLinha.NroIntGrupoEstoque)
            Dim ChaveGrupo As String = String.Format("C{0}G{1}P{2}", _
                            ctrLinha.ComponenteED.nroIntComponente, SaveHandle, IIf(ctrLinha.Placa IsNot Nothing, ctrLinha.Placa, ctrLinha.Chassi))

            ' Without both a plate and a chassis, even a clicked row takes the withdraw branch
            ' below.
            If bLinhaClicada And (Not String.IsNullOrEmpty(ctrLinha.Placa) OrElse Not String.IsNullOrEmpty(ctrLinha.Chassi)) Then
                Dim strErro As String = ExcludenteProcuraChaveErro(ctrLinha, listaExcludentes)
                If strErro IsNot String.Empty Then
                    ctrLinha.ErroAdicionar(strErro)
                    ' The flagged row is stored under its own key, which matches the key that
                    ' RegraExcludenteAtualizar built from the excluding row's listaIdExcludente,
                    ' so withdrawing that group later finds it.
                    If Not listaLinhasErro.ContainsKey(ChaveGrupo) Then listaLinhasErro.Add(ChaveGrupo, ctrLinha)
                    Return False
                Else
                    ' Remove returns True only when the row was flagged, so the error state of a
                    ' row that was never flagged is left alone.
                    If listaLinhasErro.Remove(ChaveGrupo) Then ctrLinha.ErroRemover()
                End If
            Else

                If ctrLinha.ComponenteED.listaIdExcludente IsNot Nothing Then
                    ' While any child is selected or saved, the row's registrations stay in place
                    ' and True is returned at once.
                    If Not ctrLinha.LinhasFilhas Is Nothing AndAlso ctrLinha.LinhasFilhas.Count > 0 Then
                        For Each filhos As ICdvTVGRow In ctrLinha.LinhasFilhas
                            If filhos.ValorTotalSelecionado > 0 OrElse filhos.ValorTotalSalvo > 0 Then
                                Return True
                            End If
                        Next
                    End If
                    For Each idExcludente As Long In ctrLinha.ComponenteED.listaIdExcludente
                        Dim chaveExcludente As String = String.Format("C{0}G{1}P{2}", _
                            idExcludente, SaveHandle, IIf(ctrLinha.Placa IsNot Nothing, ctrLinha.Placa, ctrLinha.Chassi))

                        ' A group with one entry is dropped; otherwise this row's entry is removed
                        ' by its component key, or, if that key is absent, the first entry is
                        ' removed by index 1.
                        If listaExcludentes.ContainsKey(chaveExcludente) Then
                            If listaExcludentes(chaveExcludente).Count = 1 Then
                                listaExcludentes.Remove(chaveExcludente)
                            Else
                                If listaExcludentes(chaveExcludente).Contains(ctrLinha.ComponenteED.nroIntComponente) Then
                                    listaExcludentes(chaveExcludente).Remove(CStr(ctrLinha.ComponenteED.nroIntComponente))
                                Else
                                    listaExcludentes(chaveExcludente).Remove(1)
                                End If
                            End If
                        End If
                        ' Once the group is gone, the row it blocked is unflagged and
                        ' re-registered if selected, and each of its selected or saved children is
                        ' registered and revalidated as clicked.
                        If Not listaExcludentes.ContainsKey(chaveExcludente) Then
                            If listaLinhasErro.ContainsKey(chaveExcludente) Then
                                Dim LinhaComErro As ICdvTVGRow = listaLinhasErro(chaveExcludente)
                                LinhaComErro.ErroRemover()
                                listaLinhasErro.Remove(chaveExcludente)

                                If LinhaComErro.ValorTotalSelecionado > 0 Then
                                    RegraExcludenteAtualizar(LinhaComErro, listaExcludentes)
                                End If

                                If Not LinhaComErro.LinhasFilhas Is Nothing AndAlso LinhaComErro.LinhasFilhas.Count > 0 Then
                                    For Each filhos As ICdvTVGRow In LinhaComErro.LinhasFilhas
                                        If filhos.ValorTotalSelecionado > 0 OrElse filhos.ValorTotalSalvo > 0 Then
                                            RegraExcludenteAtualizar(filhos, listaExcludentes)
                                            RegraExcludenteValidar(True, filhos, listaExcludentes, listaLinhasErro)
                                        End If
                                    Next
                                End If
                            ElseIf listaLinhasErro.Count > 0 Then
                                ' Keys are gathered in a growing array and removed after the loop,
                                ' because a Dictionary cannot be changed while For Each enumerates
                                ' it.
                                Dim removerlista() As String = Nothing
                                For Each linhacompi As KeyValuePair(Of String, ICdvTVGRow) In listaLinhasErro
                                    If linhacompi.Value.ErroDescription.ToString.Contains(ctrLinha.ComponenteED.nomeReduzido) Then
                                        Dim lincomErro As ICdvTVGRow = listaLinhasErro(linhacompi.Key)
                                        lincomErro.ErroRemover()
                                        If removerlista Is Nothing Then
                                            ReDim removerlista(0)
                                        Else
                                            ReDim Preserve removerlista(removerlista.GetUpperBound(0) + 1)
                                        End If
                                        removerlista(removerlista.GetUpperBound(0)) = linhacompi.Key
                                    End If
                                Next
                                If removerlista IsNot Nothing AndAlso removerlista.Length > 0 Then
                                    For i As Integer = 0 To removerlista.Length - 1
                                        listaLinhasErro.Remove(removerlista(i))
                                    Next
                                End If
                            End If
                        End If
                    Next
                End If

                ' A row that is still flagged and still selected keeps its error and returns
                ' False, which also stops the walk to the parent.
                If listaLinhasErro.ContainsKey(ChaveGrupo) Then
                    Dim linhaErro As ICdvTVGRow = listaLinhasErro(ChaveGrupo)
                    If linhaErro.ValorTotalSelecionado > 0 Then Return False
                    linhaErro.ErroRemover()
                    listaLinhasErro.Remove(ChaveGrupo)
                End If
                ' The parent's result is not used; the call only withdraws and clears at that
                ' level.
                If ctrLinha.LinhaPai IsNot Nothing Then RegraExcludenteValidar(False, ctrLinha.LinhaPai, listaExcludentes, listaLinhasErro)
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns the grid handle of Linha as an Int32 when it is a CdvTVGSucata.TVGRow. CType of
    ''' Nothing gives Nothing, so a Nothing row returns 0, while a row of another type raises a cast
    ''' error and returns seFalhar.
    ''' </summary>
    Public Shared Function getHashLinha(ByVal Linha As ICdvTVGRow, ByVal seFalhar As Integer) As Integer
        Try
            Dim SaveHandle As Integer = 0
            Try
                If CType(Linha, CdvTVGSucata.TVGRow) IsNot Nothing Then SaveHandle = CType(Linha, CdvTVGSucata.TVGRow).Handle.ToInt32
            Catch ex As Exception
                SaveHandle = seFalhar
            End Try
            Return SaveHandle
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Flags the parent row when coupled children exist but the parent itself has no value, then
    ''' repeats the check one level up. ctrLinha is taken as the parent when it has children,
    ''' otherwise its LinhaPai is used; LinhasFilhas must not be Nothing.
    ''' </summary>
    Public Shared Sub RegraOriginariaNaoInformadaValidar(ByVal ctrLinha As ICdvTVGRow)
        Try
            Dim ctrLinhaPai As ICdvTVGRow = Nothing
            If ctrLinha.LinhasFilhas.Count > 0 Then
                ctrLinhaPai = ctrLinha
            ElseIf ctrLinha.LinhaPai IsNot Nothing Then
                ctrLinhaPai = ctrLinha.LinhaPai
            End If
            If ctrLinhaPai IsNot Nothing Then
                ' For a parent without values, its coupled children require the originating
                ' component to be entered.
                If ctrLinhaPai.Valores.Count = 0 Then
                    Dim listaLinhasFilhas As New List(Of Long)
                    Dim listaLinhasFilhasOriginaria As List(Of Long) = (From t In ctrLinhaPai.LinhasFilhas Where Not t.ErroExiste AndAlso t.DerivadaPrincipal Select t.ComponenteED.nroIntComponente).ToList
                    Dim qtdCompNaoOriginaria As Integer = 0

                    For Each linhaFilho As ICdvTVGRow In ctrLinhaPai.LinhasFilhas
                        ' Children that are in error or have no values are ignored.
                        If Not linhaFilho.ErroExiste AndAlso linhaFilho.Valores.Count > 0 Then
                            If linhaFilho.DerivadaPrincipal Then

                                ' A principal child with exclusions removes the excluded ids from
                                ' both lists, but only entries already added by earlier children,
                                ' so the result depends on child order.
                                If linhaFilho.ComponenteED.listaIdExcludente IsNot Nothing AndAlso _
                                   linhaFilho.ComponenteED.listaIdExcludente.GetLength(0) > 0 Then

                                    listaLinhasFilhasOriginaria.RemoveAll(Function(sel) linhaFilho.ComponenteED.listaIdExcludente.ToList().Contains(sel))
                                    listaLinhasFilhas.RemoveAll(Function(sel) linhaFilho.ComponenteED.listaIdExcludente.ToList().Contains(sel))

                                End If

                            End If

                            ' Principal children add their component number once per coupled unit,
                            ' and other children add to a plain count; e.g. one non-principal
                            ' child with 2 coupled units gives 2, and the parent is flagged.
                            Dim qtdAcoplada As Integer = linhaFilho.ValorTotalPorIndicador(tpIndAcoplada.Acoplada, tpCodSitPecaEstoque.ND, True)
                            If qtdAcoplada > 0 Then

                                If linhaFilho.DerivadaPrincipal Then
                                    For j As Integer = 1 To qtdAcoplada
                                        listaLinhasFilhas.Add(linhaFilho.ComponenteED.nroIntComponente)
                                    Next
                                Else
                                    qtdCompNaoOriginaria += qtdAcoplada
                                End If

                            End If
                        End If
                    Next
                    ' The parent's earlier error is dropped before this rule decides.
                    If ctrLinhaPai.ErroExiste Then ctrLinhaPai.ErroRemover()
                    If qtdCompNaoOriginaria + listaLinhasFilhas.Count > 0 Then
                        ctrLinhaPai.ErroAdicionar("É necessário informar o componente originário.")
                    End If
                ElseIf ctrLinhaPai.ValorTotalSalvo > 0 And ctrLinhaPai.Valores.Count > 0 Then
                    If ctrLinhaPai.Valores(0).IndAcoplada = tpIndAcoplada.Acoplada Then
                        ctrLinhaPai.ErroRemover()
                        RegraIndDiscriminaValidar(ctrLinhaPai, True)
                    End If
                Else
                    ' Otherwise, a parent with nothing selected has its error cleared, and a
                    ' selected one keeps it.
                    If ctrLinhaPai.ValorTotalSelecionado = 0 Then
                        If ctrLinhaPai.ErroExiste Then ctrLinhaPai.ErroRemover()
                    End If
                End If

            End If

            ' Moves up one level when the grandparent has children and reruns the rule there.
            If ctrLinhaPai IsNot Nothing AndAlso ctrLinhaPai.LinhaPai IsNot Nothing Then
                If ctrLinhaPai.LinhaPai.LinhasFilhas.Count > 0 Then RegraOriginariaNaoInformadaValidar(ctrLinhaPai.LinhaPai)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks that enough components of ctrLinhaPAI's structure are entered and coupled. It first
    ''' recurses into each child that has children and returns False as soon as one fails. Rows with
    ''' a saved total are skipped unless bForcaValidacao is True.
    ''' </summary>
    Public Shared Function RegraIndDiscriminaValidar(ByVal ctrLinhaPAI As ICdvTVGRow, Optional bForcaValidacao As Boolean = False) As Boolean
        Try
            If ctrLinhaPAI.LinhasFilhas.Count > 0 Then
                Dim listaLinhasDerivada As New List(Of Long)
                Dim qtdCompNaoOriginaria As Integer = 0
                Dim bElementosAcoplados As Boolean = False

                ' Component numbers of error-free principal children; the exclusions below remove
                ' the ids that a principal child with values excludes.
                Dim listaLinhasFilhasOriginaria As List(Of Long) = (From t In ctrLinhaPAI.LinhasFilhas Where Not t.ErroExiste AndAlso t.DerivadaPrincipal Select t.ComponenteED.nroIntComponente).ToList
                ' True when some error-free child has values.
                bElementosAcoplados = (From t In ctrLinhaPAI.LinhasFilhas Where Not t.ErroExiste AndAlso t.Valores.Count > 0).Count > 0

                For Each linhaFilho As ICdvTVGRow In ctrLinhaPAI.LinhasFilhas

                    If linhaFilho.LinhasFilhas.Count > 0 Then
                        If Not RegraIndDiscriminaValidar(linhaFilho) Then
                            Return False
                        End If
                    End If

                    ' Unlike RegraOriginariaNaoInformadaValidar, this loop also counts children
                    ' that are in error.
                    If linhaFilho.Valores.Count > 0 Then
                        If linhaFilho.DerivadaPrincipal Then
                            If linhaFilho.ComponenteED.listaIdExcludente IsNot Nothing AndAlso _
                                linhaFilho.ComponenteED.listaIdExcludente.GetLength(0) > 0 Then

                                listaLinhasFilhasOriginaria.RemoveAll(Function(sel) linhaFilho.ComponenteED.listaIdExcludente.ToList().Contains(sel))
                                listaLinhasDerivada.RemoveAll(Function(sel) linhaFilho.ComponenteED.listaIdExcludente.ToList().Contains(sel))
                            End If
                        End If

                        Dim qtdAcoplada As Integer = linhaFilho.ValorTotalPorIndicador(tpIndAcoplada.Acoplada, tpCodSitPecaEstoque.ND, True)
                        If qtdAcoplada > 0 Then

                            If linhaFilho.DerivadaPrincipal Then
                                For j As Integer = 1 To qtdAcoplada
                                    listaLinhasDerivada.Add(linhaFilho.ComponenteED.nroIntComponente)
                                Next
                            Else
                                qtdCompNaoOriginaria += qtdAcoplada
                            End If

                        End If
                    End If

                Next


                ' The rule applies when children are coupled, or when the parent has values and
                ' either some child has values or indDiscriminaComponente is "S" in any case, and
                ' only when nothing is saved or validation is forced.
                If (qtdCompNaoOriginaria > 0 Or listaLinhasDerivada.Count > 0 OrElse _
                    (ctrLinhaPAI.Valores.Count > 0 AndAlso _
                        (bElementosAcoplados OrElse _
                         ctrLinhaPAI.ComponenteED.indDiscriminaComponente.ToUpper = "S"))) And _
                        (ctrLinhaPAI.ValorTotalSalvo <= 0 Or bForcaValidacao) Then
                    ' Requirements depend on the number of remaining principals. With none, at
                    ' least two non-principal units must be coupled. With one, both a principal
                    ' unit and a non-principal unit must be coupled. With more, there must be as
                    ' many principal units as principals; e.g. two principals with one principal
                    ' unit coupled fails.
                    Select Case listaLinhasFilhasOriginaria.Count
                        Case 0
                            If qtdCompNaoOriginaria < 2 Then
                                ctrLinhaPAI.ErroAdicionar("Pelo menos dois componentes da estrutura devem ser informados e acoplados.")
                            End If
                        Case 1
                            If listaLinhasDerivada.Count = 0 OrElse qtdCompNaoOriginaria = 0 Then
                                ctrLinhaPAI.ErroAdicionar("O componente Principal e pelo menos mais um componente da estrutura devem ser informados e acoplados.")
                            End If
                        Case Else
                            If listaLinhasDerivada.Count < +listaLinhasFilhasOriginaria.Count Then
                                ctrLinhaPAI.ErroAdicionar("Todos os componentes Principais da estrutura devem ser informados e acoplados.")
                            End If
                    End Select

                    ' An error already on the row, not only one added here, also makes the result
                    ' False.
                    If ctrLinhaPAI.ErroExiste Then
                        Return False
                    End If
                End If

            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

End Class
