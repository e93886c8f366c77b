' Builds the assembly tree for one stock item. The constructor sets up four columns, Inicializar
' loads the item's hierarchy through the stock web service and adds it as the root row, and
' AdicionarFilho attaches further items under that root. Before adding an item, callers can check
' for duplicates and component limits with ValidarDuplicado and ValidarComponentizacao; both
' depend on state that Inicializar sets. Salvar collects the checkable rows, sends them with the
' root stock to the service, and shows any returned messages as row errors. m_EstruturaAtual is a
' shared per-component count that each validation pass rebuilds before reading.
Imports SELTETOR.CdvComponenteSoapWS
Imports SELTETOR.CdvEstoqueSoapWS

Public Class CdvTVGMontagem
    Inherits SELTETOR.CdvTVGBase

    Private m_MainED As estoqueHierarquicoVO = Nothing
    Private m_MainEstoque As estoqueED
    ''' <summary>
    ''' Maximum count per component id, supplied by the caller of Inicializar. A missing key is read
    ''' as a limit of 0.
    ''' </summary>
    Private m_LimitesComponentizacao As Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Occurrences of each component id in the current tree, rebuilt from scratch by each
    ''' validation pass before it is read.
    ''' </summary>
    Private m_EstruturaAtual As Dictionary(Of Integer, Integer)

    Public ReadOnly Property MaindED As estoqueHierarquicoVO
        Get
            Return m_MainED
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        Try
            ' Any existing columns are cleared first, so the four added below become indexes 1 to
            ' 4.
            ClearColumns()
            AddColumn("Componente", TVGColumnStyle.TreeView, 200)
            AddColumn("Cód. Estoque", TVGColumnStyle.Label, 100)
            AddColumn("Remover", TVGColumnStyle.LineSelection, 100)
            AddColumn("Situação", TVGColumnStyle.Label, 100)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True once the hierarchy is loaded. When estoqueED is Nothing, nothing is stored and
    ''' the function ends with the default False.
    ''' </summary>
    Public Function Inicializar(estoqueED As estoqueED, componentizacao As Dictionary(Of Integer, Integer)) As Boolean
        Try
            Dim webService As EstoqueSoapClient
            If Not estoqueED Is Nothing Then
                m_MainEstoque = estoqueED
                m_LimitesComponentizacao = componentizacao
                webService = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
                m_MainED = webService.consultaHierarquicaEstoque(m_MainEstoque, False)
                If Not m_MainED Is Nothing Then
                    ' The loaded hierarchy becomes the root row, and Rows(0) is what
                    ' AdicionarFilho, Salvar and ValidarComponentizacao read later.
                    AddRows(m_MainED, Nothing)
                End If
                Return True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Sub AdicionarFilho(edEstoque As estoqueHierarquicoVO)
        With Rows
            ' The new item always goes under the root row, so Inicializar must have added a row
            ' first.
            AddRows(edEstoque, .Item(0), True)
        End With
        RefreshControls()
    End Sub

    Public Sub Limpar()
        ' With ignoraCheck True, every check-enabled row is removed whether or not it is checked,
        ' along with all descendants of removed rows.
        RemoverItens(Rows, True)
        RefreshControls()
    End Sub

    ''' <summary>
    ''' Returns True only when the service returns Nothing. It returns False when nothing is
    ''' checkable, when the user declines, or when messages come back.
    ''' </summary>
    Public Function Salvar(nroIntComponente As Integer, Optional ByVal indDesmonteTotal As String = "N") As Boolean
        Dim reSalvar As Boolean
        Try
            Dim estoqueListED As estoqueED()
            Dim retornoED As estoqueVO()
            Dim webService As EstoqueSoapClient

            reSalvar = False

            ' Errors from an earlier attempt are cleared so that only messages from this call
            ' remain on the rows.
            ClearErrors()

            webService = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
            estoqueListED = montaListaMontagem()
            If Not estoqueListED Is Nothing AndAlso estoqueListED.Count > 0 Then
                Dim res = MsgBox("Confirma a execução da montagem?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirmar Montagem")
                If res = MsgBoxResult.Yes Then
                    Dim estoqueED As New estoqueED
                    estoqueED.nroIntEstoque = Rows.Item(0).ItemED.nroIntEstoque
                    estoqueED.nroIntEstoqueSpecified = True
                    ' The root stock is looked up again by its id, so the service receives the
                    ' full stored record rather than only the id.
                    estoqueED = webService.consulta(estoqueED)
                    retornoED = webService.montaEstoque(estoqueED, estoqueListED)
                    If Not retornoED Is Nothing Then
                        reSalvar = False
                        ' Returned entries are matched to rows by stock id, and their texts are
                        ' shown as row errors.
                        verificaMensagensMontagem(retornoED)
                    Else
                        reSalvar = True
                    End If
                End If
            End If
            Return reSalvar
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Walks the tree depth-first in pre-order and returns only the ids of checkable rows, or
    ''' Nothing when there are none; Salvar treats Nothing the same as an empty list.
    ''' </summary>
    Private Function montaListaMontagem() As estoqueED()
        Dim listaEstoqueEDMontagem As List(Of estoqueED)
        Dim Row As CdvTVGRow

        Try
            listaEstoqueEDMontagem = New List(Of estoqueED)
            For Each Row In Rows
                populaListaMontagem(Row, listaEstoqueEDMontagem)
            Next
            If listaEstoqueEDMontagem.Count > 0 Then
                montaListaMontagem = listaEstoqueEDMontagem.ToArray
            Else
                montaListaMontagem = Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub populaListaMontagem(LinhaItem As CdvTVGRow, ByRef listaEstoqueEDMontagem As List(Of estoqueED))
        Dim childEstoqueED As estoqueED
        Try
            If LinhaItem.Checkable Then
                childEstoqueED = New estoqueED
                childEstoqueED.nroIntEstoque = LinhaItem.ItemED.nroIntEstoque
                childEstoqueED.nroIntEstoqueSpecified = True
                listaEstoqueEDMontagem.Add(childEstoqueED)
            End If
            ' Children are visited whether or not the parent row is checkable, so a checkable row
            ' under a non-checkable one is still collected.
            If Not LinhaItem.ChildRows Is Nothing AndAlso LinhaItem.ChildRows.Count > 0 Then
                For Each linha1 In LinhaItem.ChildRows
                    populaListaMontagem(linha1, listaEstoqueEDMontagem)
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function montaListaEDMontagem(origem As estoqueED) As estoqueED()
        Dim estoqueEDList As List(Of estoqueED)
        Dim Row As CdvTVGRow

        Try
            estoqueEDList = New List(Of estoqueED)
            For Each Row In Rows
                montaListaEDMontagem(Row, estoqueEDList, origem)
            Next
            If estoqueEDList.Count > 0 Then
                Dim estoqueEDArray As estoqueED()

                ReDim estoqueEDArray(estoqueEDList.Count - 1)
                For i As Integer = 1 To estoqueEDList.Count
                    estoqueEDArray(i - 1) = estoqueEDList.Item(i - 1)
                Next
                Return estoqueEDArray
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Each checkable row records as its origin the stock of its nearest checkable ancestor, or the
    ''' given origem when there is none. For root R (not checkable) with checkable A holding
    ''' checkable B, A gets origem and B gets A's entry.
    ''' </summary>
    Private Function montaListaEDMontagem(Linha As CdvTVGRow, ByRef Lista As List(Of estoqueED), origem As estoqueED)
        Dim estoqueED As New estoqueED
        Dim childEstoqueED As estoqueED

        Try
            If Linha.Checkable Then
                childEstoqueED = New estoqueED
                childEstoqueED.nroIntEstoque = Linha.ItemED.nroIntEstoque
                childEstoqueED.nroIntEstoqueSpecified = True
                childEstoqueED.indAcoplado = "S"
                childEstoqueED.estoqueOrigem = origem
                childEstoqueED.componenteED = Linha.ComponenteEDCompleto
                Lista.Add(childEstoqueED)
                estoqueED = childEstoqueED
            Else
                estoqueED = origem
            End If
            If Not Linha.ChildRows Is Nothing AndAlso Linha.ChildRows.Count > 0 Then
                For Each linha1 In Linha.ChildRows
                    montaListaEDMontagem(linha1, Lista, estoqueED)
                Next
            End If
            Return Lista
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Function RemoverSelecionados() As Integer
        RemoverSelecionados = RemoverItens(Rows, False)
        RefreshControls()
    End Function

    ''' <summary>
    ''' Removes matching rows in place and returns how many were removed, descendants included. A
    ''' row is removed when it is check-enabled and either ignoraCheck is set or it is checked, or
    ''' when its parent has already been removed.
    ''' </summary>
    Private Function RemoverItens(ByRef Rows As List(Of CdvTVGRow), ByVal ignoraCheck As Boolean) As Integer
        Dim i As Integer = 0
        Dim iRemoveRes As Integer = 0

        Do While i < Rows.Count
            Dim iRemove As Integer = 0
            Dim iRemoveAntes As Integer = iRemoveRes
            Dim Row As CdvTVGRow = Rows(i)
            ' AndAlso binds tighter than OrElse, so the parent test is a separate way to qualify.
            ' Because Removido is set before the recursion below, children of a removed row are
            ' always removed.
            If Row.CheckEnabled AndAlso (ignoraCheck OrElse Row.Checked(-1)) OrElse Row.ParentRow IsNot Nothing AndAlso Row.ParentRow.Removido() Then
                Row.Removido = True
                Rows.Remove(Row)
                panTVGRows.Controls.Remove(Row)
                iRemove = iRemove + 1
            End If
            If Row.ChildRows.Count > 0 Then
                iRemoveRes = iRemoveRes + RemoverItens(Row.ChildRows, ignoraCheck)
            End If
            iRemoveRes = iRemoveRes + iRemove
            ' After a removal the next sibling has moved into index i, so i stays the same; it
            ' only advances past rows that are kept.
            If iRemove = 0 Then
                i = i + 1
            Else
                If i < Rows.Count Then
                    For k As Integer = i To Rows.Count - 1
                        ' The shift covers only the rows removed in this pass, the row and its
                        ' descendants. With a row height of 20 and a row with 2 children removed,
                        ' each later sibling moves up 60 pixels.
                        Rows(k).Deslocar(-(Row.Height * (iRemoveRes - iRemoveAntes)), 0)
                    Next
                End If
            End If
        Loop
        Return iRemoveRes

    End Function


    Private Sub verificaMensagensMontagem(listaEDRetorno As estoqueVO())
        Try

            If Not listaEDRetorno Is Nothing Then
                For Each Row As CdvTVGRow In Rows
                    verificaMensagensMontagem(Row, listaEDRetorno)
                Next
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Every returned entry with this row's stock id adds an error, so one row can show several
    ''' messages. The search then continues into all descendants.
    ''' </summary>
    Private Sub verificaMensagensMontagem(Linha As CdvTVGRow, listaEDRetorno As estoqueVO())
        Dim QuantEDRetorno As Integer
        Try
            QuantEDRetorno = listaEDRetorno.Length - 1
            For k = 0 To QuantEDRetorno
                If Linha.ItemED.nroIntEstoque = listaEDRetorno(k).nroIntEstoque Then
                    Linha.AddError(listaEDRetorno(k).txtMontagem)
                End If
            Next
            If Not Linha.ChildRows Is Nothing AndAlso Linha.ChildRows.Count > 0 Then
                For Each linha1 In Linha.ChildRows
                    verificaMensagensMontagem(linha1, listaEDRetorno)
                Next
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when any row in the tree already holds the given stock id. And does not
    ''' short-circuit, so the whole tree is always visited.
    ''' </summary>
    Public Function ValidarDuplicado(estoqueED As estoqueED) As Boolean
        Dim row As CdvTVGRow
        Dim re As Boolean
        Try
            re = True
            For Each row In Rows
                re = re And ValidarDuplicado(row, estoqueED)
            Next
            Return re
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Function ValidarDuplicado(row As CdvTVGRow, estoqueED As estoqueED) As Boolean
        Dim childRow As CdvTVGRow
        Dim re As Boolean
        Try
            re = True
            If row.ItemED.nroIntEstoque = estoqueED.nroIntEstoque Then
                re = False
            End If
            If Not row.ChildRows Is Nothing Then
                For Each childRow In row.ChildRows
                    re = re And ValidarDuplicado(childRow, estoqueED)
                Next
            End If
            Return re
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Requires Inicializar to have set the limits and at least one row to exist. The count comes
    ''' from the tree before the new item is added, so the test is atual &gt;= limite: with a limit
    ''' of 2 and two copies present, the item is refused.
    ''' </summary>
    Public Function ValidarComponentizacao(estoqueED As estoqueED) As Boolean
        Dim limite As Integer = 0
        Dim atual As Integer = 0

        m_EstruturaAtual = New Dictionary(Of Integer, Integer)
        MontaEstruturaAtual(Rows(0))
        If m_LimitesComponentizacao.ContainsKey(estoqueED.componenteED.nroIntComponente) Then
            limite = m_LimitesComponentizacao.Item(estoqueED.componenteED.nroIntComponente)
        End If
        If m_EstruturaAtual.ContainsKey(estoqueED.componenteED.nroIntComponente) Then
            atual = m_EstruturaAtual.Item(estoqueED.componenteED.nroIntComponente)
        End If
        ' A component without a limit, or with a limit of 0, is refused unless its part is flagged
        ' indDiversa "S", which bypasses both the limit and the missing limit.
        If (limite = 0 OrElse atual >= limite) AndAlso estoqueED.componenteED.pecaED.indDiversa <> "S" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Counts every row from the given one downwards, the root included, by component id.
    ''' </summary>
    Private Sub MontaEstruturaAtual(Row As CdvTVGRow)
        Dim childRow As CdvTVGRow
        If m_EstruturaAtual.ContainsKey(Row.ComponenteEDCompleto.nroIntComponente) Then
            m_EstruturaAtual(Row.ComponenteEDCompleto.nroIntComponente) += 1
        Else
            m_EstruturaAtual.Add(Row.ComponenteEDCompleto.nroIntComponente, 1)
        End If
        If Not Row.ChildRows Is Nothing Then
            For Each childRow In Row.ChildRows
                MontaEstruturaAtual(childRow)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Resets the count, then validates each top-level row and its subtree. And is used instead of
    ''' AndAlso so that every row is checked and gets its own errors.
    ''' </summary>
    Private Function ValidaItens(nroIntComponente As Integer) As Boolean
        Dim Row As CdvTVGRow
        Dim re As Boolean
        Try
            re = True
            m_EstruturaAtual = New Dictionary(Of Integer, Integer)
            For Each Row In Rows
                re = re And ValidaComponentePrincialAdicionado(Row)
                re = re And ValidaItens(Row)
            Next
            Return re
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Function ValidaItens(ByRef Row As CdvTVGRow) As Boolean
        Dim Subrow As CdvTVGRow
        Dim re As Boolean
        Try
            ' The count grows in pre-order as rows are visited, so checks on a row see only that
            ' row and the rows before it. With a limit of 1, the second occurrence of a component
            ' is flagged, not the first.
            If m_EstruturaAtual.ContainsKey(Row.ComponenteEDCompleto.nroIntComponente) Then
                m_EstruturaAtual(Row.ComponenteEDCompleto.nroIntComponente) += 1
            Else
                m_EstruturaAtual.Add(Row.ComponenteEDCompleto.nroIntComponente, 1)
            End If
            re = ValidaComponentePrincipal(Row) And ValidaComponentesDerivados(Row)

            If Not Row.ChildRows Is Nothing AndAlso Row.ChildRows.Count > 0 Then
                For Each Subrow In Row.ChildRows
                    re = re And ValidaItens(Subrow)
                Next
            End If
            Return re
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Counts the components flagged as principal among the children of the loaded hierarchy, then
    ''' subtracts each direct child row flagged as principal. With 2 in the hierarchy and 1 under
    ''' the row, 1 remains and the row gets an error. A row with no children returns True.
    ''' </summary>
    Private Function ValidaComponentePrincialAdicionado(Row As CdvTVGRow) As Boolean
        Dim CompPrinc As Integer = 0
        Dim retorno As Boolean
        For Each subRow In m_MainED.listaFilhos
            If subRow.indComponentePrincipal.Equals("S") Then
                CompPrinc += 1
            End If
        Next
        If (CompPrinc > 0) Then
            retorno = True
            If Not Row.ChildRows Is Nothing AndAlso Row.ChildRows.Count > 0 Then
                For Each subRow As CdvTVGRow In Row.ChildRows
                    If subRow.ComponenteEDCompleto.indComponentePrincipal.Equals("S") Then
                        CompPrinc -= 1
                    End If
                Next
                If CompPrinc > 0 Then
                    retorno = False
                    Row.AddError("O componente principal deve estar acoplado ao conjunto.")
                Else
                    retorno = True
                End If
            End If
            Return retorno
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Applies only to checkable rows. It needs the caller to have counted this row first, because
    ''' Item would fail on a missing key.
    ''' </summary>
    Private Function ValidaComponentePrincipal(Row As CdvTVGRow) As Boolean

        Try
            If Row.Checkable Then
                Dim limite As Integer = 0
                If m_LimitesComponentizacao.ContainsKey(Row.ComponenteEDCompleto.nroIntComponente) Then
                    limite = m_LimitesComponentizacao.Item(Row.ComponenteEDCompleto.nroIntComponente)
                End If
                ' The count here already includes this row, so the test is > limite. A limit of 1
                ' allows one occurrence, and indDiversa "S" bypasses the check as in
                ' ValidarComponentizacao.
                If (limite = 0 OrElse m_EstruturaAtual.Item(Row.ComponenteEDCompleto.nroIntComponente) > limite) AndAlso Row.ComponenteEDCompleto.pecaED.indDiversa <> "S" Then
                    Row.AddError("Componente não pode ser adicionado na estrutura atual.")
                    Return False
                End If

                Dim componenteWS As ComponenteSoapClient = CCdvGen.CreateWS(GetType(ComponenteSoapClient))
                ' Asks the component service for components that cannot coexist with this one. The
                ' row is rejected at the first one already counted in the tree, and only that one
                ' is reported.
                Dim listaEDRetorno As CdvComponenteSoapWS.componenteED() = componenteWS.listaExcludente(New CdvComponenteSoapWS.componenteED With {.nroIntComponente = Row.ComponenteEDCompleto.nroIntComponente, .nroIntComponenteSpecified = True})
                If Not listaEDRetorno Is Nothing Then
                    For Each componenteED As CdvComponenteSoapWS.componenteED In listaEDRetorno
                        If m_EstruturaAtual.ContainsKey(componenteED.nroIntComponente) Then
                            Row.AddError("Este componente é excludente de " & componenteED.nomeReduzido)
                            Return False
                        End If
                    Next
                End If
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Function ValidaComponentesDerivados(Row As CdvTVGRow) As Boolean

        Try
            ' Only exactly one child fails; a row with no children or with two or more passes.
            If (Not Row.ChildRows Is Nothing) AndAlso Row.ChildRows.Count = 1 Then
                Row.AddError("Pelo menos dois componentes derivados da estrutura devem ser informados.")
                Return False
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

End Class
