' Applies validation rules to a tree of ICdvTVGRow rows and assigns group numbers to stock entry
' records before they go to the stock SOAP service. The two row rules recurse through LinhasFilhas
' and stop at the first failing descendant. RegraEstoqueIndisponivel checks one row against a list
' of blocked entries and records its message in error slot 0. OrdenaConjuntoGrupoEstoque numbers
' entries per component short name. The first entry of a name asks buscaMaxGrupo for the current
' maximum, and later entries of the same name are incremented locally. Each numbered entry then
' pushes its number down to all its descendants through atualizaNroGrupoFilhos.
Imports System.Xml.Serialization
Imports SELTETOR.CdvComponenteSoapWS
Imports SELTETOR.CdvModeloSoapWS
Imports SELTETOR.CdvTipoVeiculoSoapWS
Imports SELTETOR.CdvPessoaSoapWS
Imports SELTETOR.CdvVeiculoSoapWS
Imports NorteNix.Util
Partial Public Class CCdvGen

    ''' <summary>
    ''' Returns True for rows without children or without values. Otherwise it recurses into each
    ''' child that has its own children, and returns False as soon as one of them fails or when this
    ''' row itself reports an error.
    ''' </summary>
    Public Shared Function RegraSituacaoPecaValidar(ctrLinhaPAI As ICdvTVGRow, Optional bAcaoSalvar As Boolean = False) As Boolean
        Try

            If ctrLinhaPAI.LinhasFilhas.Count > 0 Then
                If ctrLinhaPAI.Valores.Count > 0 Then

                    ' Stock situation of the first value that has a selected quantity or saved
                    ' stock. When none qualify, FirstOrDefault gives the default of
                    ' tpCodSitPecaEstoque, and the child totals below are filtered by that
                    ' default.
                    Dim valorSelecionado As tpCodSitPecaEstoque =
                        (From val In ctrLinhaPAI.Valores Where val.QtdSelecionada > 0 OrElse val.EstoqueSalvo Select val.CodSitPecaEstoque).FirstOrDefault

                    ' Totalizar as peças filhas marcadas
                    Dim piQtdMarcada As Integer = 0

                    Dim piQtdLinhasLivres As Integer = 0
                    Dim pbSemEstoqueFilhaObrigatória As Boolean = False

                    For Each row1 As ICdvTVGRow In ctrLinhaPAI.LinhasFilhas
                        If row1.LinhasFilhas.Count > 0 Then
                            If Not RegraSituacaoPecaValidar(row1) Then Return False
                        End If

                        If row1.Valores.Count > 0 Then

                            piQtdLinhasLivres = piQtdLinhasLivres + 1

                            ' Totalizar a quantidade selecionada da linha filha
                            Dim piQtdSelecionada As Integer = row1.ValorTotalPorIndicador(tpIndAcoplada.Acoplada, valorSelecionado, True)
                            ' Quantity on the child that is coupled (Acoplada) under the situation
                            ' picked above. Only positive totals are added, so a child returning 0
                            ' leaves piQtdMarcada unchanged.
                            If piQtdSelecionada > 0 Then piQtdMarcada = piQtdMarcada + piQtdSelecionada

                        End If

                    Next

                    ' The outcome here depends on the row's own error list, so an error added
                    ' earlier by another rule, such as RegraIndDesmonteObrigatorio, also makes
                    ' this validation fail.
                    If pbSemEstoqueFilhaObrigatória OrElse ctrLinhaPAI.ErroExiste Then
                        Return False
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            ' Rewrapping keeps the message and puts the original exception, with its stack trace,
            ' in InnerException. Every method in this class uses the same pattern.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function


    ''' <summary>
    ''' VALIDA REGRA DE INDICADOR DE DESMONTE OBRIGATÓRIO
    ''' </summary>
    Public Shared Function RegraIndDesmonteObrigatorio(ctrLinha As ICdvTVGRow) As Boolean
        Try
            ' Rows without values are accepted, and their children are not visited.
            If ctrLinha.Valores.Count > 0 Then
                ' REGRA DE ACOPLADO DESMONTADO
                If ctrLinha.ComponenteED.indDesmonteObrigatorio = "S" AndAlso ctrLinha.Valores(0).IndAcoplada = tpIndAcoplada.Acoplada AndAlso DirectCast(ctrLinha, CdvTVGSucata.TVGRow).NroIntEstoqueSalvo = Long.MinValue Then
                    ' Fails a row when three tests hold: its component is marked "S" for mandatory
                    ' disassembly, its first value is coupled, and its saved stock number is still
                    ' Long.MinValue. AndAlso means the DirectCast to CdvTVGSucata.TVGRow only runs
                    ' when the first two tests pass. A row of another type would then throw
                    ' InvalidCastException, which the Catch rewraps.
                    ctrLinha.ErroAdicionar("O componente deve ser informado avulso.", 0)
                    Return False
                End If

                ' RECHAMADA RECURSIVA
                If ctrLinha.LinhasFilhas.Count > 0 Then
                    For Each linha1 In ctrLinha.LinhasFilhas
                        ' The first failing descendant ends the walk, so later siblings are not
                        ' checked and get no error.
                        If Not RegraIndDesmonteObrigatorio(linha1) Then Return False
                    Next
                End If
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Changes the entries of the array in place. Throws when a newly computed group exceeds the
    ''' component's maximum, and the entries processed before that point stay numbered.
    ''' </summary>
    Public Shared Sub OrdenaConjuntoGrupoEstoque(ByRef listEstoqueEntrada() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED, ByVal bIncluirComponenteOrigem As Boolean)

        Try

            Dim wsEstoque As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient = CType(CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)), SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)
            ' Maps a component short name to the last group number handed out in this call. Visual
            ' Basic Collection keys are case-insensitive, so names that differ only in case share
            ' a counter.
            Dim gpComponentes As New Collection
            ' Reused as the query object for every buscaMaxGrupo call. Its veiculo is refreshed
            ' and its componente rebuilt each time, so nothing carries over from the previous
            ' entry.
            Dim ts As New SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            Dim eEntrada As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            For Each eEntrada In listEstoqueEntrada

                If eEntrada IsNot Nothing Then
                    ' An entry is numbered when it already has a group above zero. It is also
                    ' numbered when it has no group but has a non-null child list in which no
                    ' child has indAtualizaPai "S". Entries with no group and no child list keep
                    ' their value. The Specified flag is set first so the group is serialized even
                    ' when it stays unchanged.
                    eEntrada.nroGrupoComponenteSpecified = True

                    ' Se não existir um número de grupo
                    If (eEntrada.nroGrupoComponente <= 0 AndAlso (eEntrada.listaFilhos IsNot Nothing AndAlso (eEntrada.listaFilhos.Where(Function(ite) ite.indAtualizaPai IsNot Nothing AndAlso ite.indAtualizaPai = "S").Count = 0))) OrElse (eEntrada.nroGrupoComponente > 0) Then

                        ' Tem gpEntrada deste componente ?
                        If gpComponentes.Contains(eEntrada.componente.nomeReduzido) Then
                            Dim xSeq As Long = gpComponentes(eEntrada.componente.nomeReduzido)
                            gpComponentes.Remove(eEntrada.componente.nomeReduzido)
                            ' A Collection item can't be replaced by key, so the counter is
                            ' removed and re-added. Example: if the service gave 4 for the first
                            ' entry of a name, the second gets 5 and the third 6, even when they
                            ' arrived with a group of their own.
                            gpComponentes.Add(xSeq + 1, eEntrada.componente.nomeReduzido)
                            eEntrada.nroGrupoComponente = xSeq + 1

                        Else

                            Dim xIntRetorno As Integer

                            ' Buscar...
                            FunGen.ClonarObjeto(ts.veiculo, eEntrada.veiculo)
                            ts.componente = New SELTETOR.CdvEstoqueSoapWS.componenteED
                            ts.componente.componenteED1 = New SELTETOR.CdvEstoqueSoapWS.componenteED
                            With ts.componente

                                ' Como "IS PRINCIPAL"
                                .nroIntComponente = eEntrada.componente.nroIntComponente
                                .nroIntComponenteSpecified = True

                                ' The origin component is the entry's componenteED1 when present,
                                ' otherwise the entry's own component. Its qtdMaxPermitida becomes
                                ' the limit checked below.
                                If eEntrada.componente.componenteED1 IsNot Nothing Then
                                    .componenteED1.nroIntComponente = eEntrada.componente.componenteED1.nroIntComponente
                                    .componenteED1.qtdMaxPermitida = eEntrada.componente.componenteED1.qtdMaxPermitida
                                Else
                                    .componenteED1.nroIntComponente = eEntrada.componente.nroIntComponente
                                    .componenteED1.qtdMaxPermitida = eEntrada.componente.qtdMaxPermitida
                                End If
                                ' Under the XmlSerializer Specified pattern this keeps the maximum
                                ' out of the request, so it only serves the local check. Whether
                                ' the origin id is sent depends on bIncluirComponenteOrigem.
                                .componenteED1.qtdMaxPermitidaSpecified = False

                                .componenteED1.nroIntComponenteSpecified = bIncluirComponenteOrigem


                                ' Next group is the highest group the service reports for this
                                ' query plus 1; for example, a reported 2 gives 3.
                                xIntRetorno = wsEstoque.buscaMaxGrupo(ts) + 1
                            End With

                            ' The limit is inclusive. With qtdMaxPermitida 5, a first group of 5
                            ' passes and 6 throws.
                            If Not xIntRetorno <= ts.componente.componenteED1.qtdMaxPermitida Then
                                Throw New Exception(String.Format("Quantidade informada excede o limite máximo. ({0})", ts.componente.nroIntComponente.ToString()))
                            End If

                            ' Later entries with the same short name continue from this number
                            ' without another service call.
                            gpComponentes.Add(xIntRetorno, eEntrada.componente.nomeReduzido)

                            eEntrada.nroGrupoComponente = xIntRetorno
                            eEntrada.nroGrupoComponenteSpecified = True
                        End If
                    End If


                    ' REGRA DE ESPELHAR GRUPO DE UM ITEM PAI PARA OS FILHOS...
                    If eEntrada.listaFilhos IsNot Nothing AndAlso eEntrada.nroGrupoComponente > 0 Then
                        ' Runs for every entry that has a child list and a positive group,
                        ' including entries that kept their existing number above.
                        atualizaNroGrupoFilhos(eEntrada)

                    End If

                End If


            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Copies the entry's group number to each child and then recurses, so every descendant ends up
    ''' with the same number. When the number is zero or less, the children keep their own numbers,
    ''' but the recursion still walks them.
    ''' </summary>
    Private Shared Sub atualizaNroGrupoFilhos(itemEstoque As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED)
        Try
            If itemEstoque.listaFilhos IsNot Nothing AndAlso itemEstoque.listaFilhos.Length > 0 Then
                For Each item In itemEstoque.listaFilhos
                    If itemEstoque.nroGrupoComponente > 0 Then item.nroGrupoComponente = itemEstoque.nroGrupoComponente

                    If item.listaFilhos IsNot Nothing Then
                        atualizaNroGrupoFilhos(item)
                    End If
                Next
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ' Regra que verifica se um acoplada não pertence a um item com estoque indisponível
    Public Shared Function RegraEstoqueIndisponivel(listaEstoqueEntradaBloqueado As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO(), oLinhaAlterada As CdvTVGSucata.TVGRow) As Boolean
        Try
            Dim returnValue As Boolean = False
            If listaEstoqueEntradaBloqueado IsNot Nothing Then
                For Each item In listaEstoqueEntradaBloqueado
                    ' Matches when three things hold: the parent component equals a blocked
                    ' entry's component, the parent row's saved stock number equals that entry's,
                    ' and the row has something selected. And, unlike AndAlso, evaluates all three
                    ' operands, so LinhaPai and RowPai must exist even when the first test is
                    ' false.
                    If oLinhaAlterada.LinhaPai.ComponenteED.nroIntComponente = item.nroIntComponente And oLinhaAlterada.ValorTotalSelecionado > 0 And oLinhaAlterada.RowPai.NroIntEstoqueSalvo = item.nroIntEstoqueEntrada Then
                        Dim sMsg As String = String.Empty
                        ' Only one message is chosen, in this order: dismantled, then reserved,
                        ' then written off by an outgoing invoice (nroIntNFSaidaSpecified).
                        If item.indDesmontado = "S" Then
                            sMsg = "Não é possível acoplar componentes a um item totalmente desmontado."
                        ElseIf item.indReservado = "S" Then
                            sMsg = "Não é possível acoplar componentes a um item reservado."
                        ElseIf item.nroIntNFSaidaSpecified Then
                            sMsg = "Não é possível acoplar componentes a um item baixado."
                        End If
                        oLinhaAlterada.ErroAdicionar(sMsg, 0)
                        ' True here means the row is blocked, the opposite sense of the other
                        ' rules in this class.
                        returnValue = True
                    End If
                Next
                ' Without a match, an existing slot-0 error is removed.
                ' RegraIndDesmonteObrigatorio writes to the same slot, so its message is cleared
                ' too.
                If Not returnValue AndAlso oLinhaAlterada.ErroExiste Then oLinhaAlterada.ErroRemover(0)
            End If

            Return returnValue
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

End Class
