' Shows a stock item's component tree in a grid with a Desmontar check column and turns the user's
' marks into a dismantle request to the stock SOAP service. Inicializar loads the hierarchy from
' the service and fills the rows, and DesmonteTotal can mark the chosen item together with its
' direct children. Salvar validates the marks, builds one or two batches of items with their
' origin numbers, passes each batch to preparaDesmonte, asks for confirmation and then calls
' desmontaEstoque. DesacoplaED and DesmonteTotal compare rows against m_itemEstoque, so
' Inicializar must run before them.
Imports Procergs.Infra.Servico.Cliente

Public Class CdvTVGDesmonte

    ''' <summary>
    ''' Item chosen for dismantling; set only by Inicializar and used to find its row in the tree.
    ''' </summary>
    Dim m_itemEstoque As SELTETOR.CdvEstoqueSoapWS.estoqueED = Nothing
    ''' <summary>
    ''' Hierarchy returned by the service, or the chosen item's subtree when Inicializar narrows it;
    ''' this is what fills the grid.
    ''' </summary>
    Dim m_itemEstoqueHierarquico As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO = Nothing
    ''' <summary>
    ''' Shared by the recursive DesmonteTotal calls: set when the chosen item's row is reached and
    ''' cleared after its children are visited, so only that row and its direct children get marked.
    ''' </summary>
    Dim bAchouItemDesmonte As Boolean

#Region "Propriedades"

    ''' <summary>
    ''' Counts coupled rows that have a parent, at any depth; top-level rows are never counted, and
    ''' the result is 0 when there are no rows.
    ''' </summary>
    Public ReadOnly Property PecasDesmontaveis() As Integer
        Get
            PecasDesmontaveis = 0
            If (Rows Is Nothing) Then Exit Property

            Return contaDesmontaveis(Rows)
        End Get
    End Property

#End Region

#Region "Construtores"

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Try
            ' Adiciona as colunas que serão exibidas
            AddColumn("Componente", TVGColumnStyle.TreeView, 200, False)
            AddColumn("Cód. Estoque", TVGColumnStyle.Label, 100, False)
            AddColumn("Desmontar", TVGColumnStyle.LineSelection, 100, False)
            AddColumn("Situação", TVGColumnStyle.Label, 100, False)
        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Returns without setting a result. A Nothing argument leaves the grid empty and makes no
    ''' service call.
    ''' </summary>
    Public Function Inicializar(ByVal itemEstoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED) As Boolean

        Try

            If Not IsNothing(itemEstoqueED) Then

                m_itemEstoque = itemEstoqueED
                Dim wsEstoque As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
                m_itemEstoqueHierarquico = wsEstoque.consultaHierarquicaEstoque(m_itemEstoque, False)

                ' An uncoupled item whose hierarchy root is another stock number is shown from its
                ' own node down, found by DesacoplaED among the root's children.
                If m_itemEstoque.indAcoplado = "N" And m_itemEstoque.nroIntEstoque <> m_itemEstoqueHierarquico.nroIntEstoque Then
                    ' Se a consulta hierárquica retornar o item principal como primeiro item da lista, desacopla apenas os dependentes do PAI  para baixo
                    If Not m_itemEstoqueHierarquico.listaFilhos Is Nothing Then m_itemEstoqueHierarquico = DesacoplaED(m_itemEstoqueHierarquico.listaFilhos)
                End If

                AddRows(m_itemEstoqueHierarquico, Nothing, False)

            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns True only when validation passes, at least one item is collected and the user
    ''' answers Yes. Row errors are cleared first so that only the marks from this validation
    ''' remain.
    ''' </summary>
    Public Function Salvar(ByVal bDesmonteTotal As Boolean) As Boolean

        Try

            Dim bRet As Boolean = False

            ClearErrors()

            If ValidaItens() Then

                Dim wsEstoque As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))
                Dim ptMsg As String = "Confirma execução do desmonte?"

                ' Se o jeito do desmonte não for montado através da recursividade do método montaListaEDDesacoplar, não precisa criar a lista
                ' de edDesacoplar para chamar o WS, pois ele fica com "má performance" 
                Dim lfnomeReduzido As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED())
                lfnomeReduzido = New List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED())
                Dim itens() As SELTETOR.CdvEstoqueSoapWS.estoqueED

                ' A total dismantle whose top-level rows include a chassi set is sent in two
                ' batches, DesmonteDiversos first and then DesmonteFilhos; any other case is a
                ' single DesmonteCompleto batch. Null or empty batches are left out.
                If bDesmonteTotal And isConjChassi() Then
                    itens = montaListaEDDesacoplar(tpDesmonteEstoque.DesmonteDiversos)
                    If Not itens Is Nothing Then If itens.Count > 0 Then lfnomeReduzido.Add(itens)
                    itens = montaListaEDDesacoplar(tpDesmonteEstoque.DesmonteFilhos)
                    If Not itens Is Nothing Then If itens.Count > 0 Then lfnomeReduzido.Add(itens)
                Else
                    itens = montaListaEDDesacoplar(tpDesmonteEstoque.DesmonteCompleto)
                    If Not itens Is Nothing Then If itens.Count > 0 Then lfnomeReduzido.Add(itens)
                End If

                If Not lfnomeReduzido Is Nothing AndAlso lfnomeReduzido.Count > 0 Then

                    'TK-1903 Mensagem com componente para desmonte:
                    Dim Lista As New List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)

                    For Each Edesacoplar As SELTETOR.CdvEstoqueSoapWS.estoqueED() In lfnomeReduzido
                        ' Each batch is prepared separately and the results are joined in batch
                        ' order, so the final call receives a single flat array.
                        Lista.AddRange(wsEstoque.preparaDesmonte(Edesacoplar))
                    Next

                    ' Ordem dos desmontes feita na camada de negócio
                    For Each i As SELTETOR.CdvEstoqueSoapWS.estoqueED In Lista
                        ' Only the first prepared item that has a message is used, and that
                        ' message goes in front of the default question.
                        If i.txtMensagemDesmonte IsNot Nothing Then
                            ptMsg = i.txtMensagemDesmonte & vbNewLine & vbNewLine & ptMsg
                            Exit For
                        End If
                    Next


                    ' DefaultButton2 makes No the default, so pressing Enter does not dismantle.
                    If MsgBox(ptMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmar Desmonte") = vbYes Then
                        'C129805 - Desmonta estoque 
                        wsEstoque.desmontaEstoque(Lista.ToArray())

                        bRet = True
                    End If
                End If

            End If

            Return bRet

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Checking marks the rows and disables them, and unchecking unmarks and enables them, because
    ''' bEnabled is passed as the opposite of bChecked.
    ''' </summary>
    Public Sub DesmonteTotal(ByVal bChecked As Boolean)
        Try

            Dim Row As CdvTVGRow

            For Each Row In Rows
                DesmonteTotal(Row, bChecked, Not bChecked, False)
            Next

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Depth-first search that returns the first node with the chosen item's stock number, checking
    ''' each node before its children, or Nothing if there is no match.
    ''' </summary>
    Private Function DesacoplaED(ByRef mainED() As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO) As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO

        Try

            For Each wmain As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO In mainED
                If wmain.nroIntEstoque = m_itemEstoque.nroIntEstoque Then
                    Return wmain
                Else
                    If Not wmain.listaFilhos Is Nothing Then
                        Dim mError As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO = DesacoplaED(wmain.listaFilhos)
                        If Not (mError Is Nothing) Then
                            Return mError
                        End If
                    End If
                End If
            Next
            Return Nothing

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Example: a root with three coupled children, one of which has two coupled children, gives 5.
    ''' </summary>
    Private Function contaDesmontaveis(ByVal Rows As List(Of CdvTVGRow)) As Integer

        Try

            Dim contador As Integer

            For Each row As CdvTVGRow In Rows
                ' Both conditions are evaluated for every row because And does not short-circuit.
                If Not row.ParentRow Is Nothing And row.Acoplada Then contador += 1
                If Not row.ChildRows Is Nothing Then contador += contaDesmontaveis(row.ChildRows)
            Next

            Return contador

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function


    ''' <summary>
    ''' Returns Nothing rather than an empty array when no row qualifies, and Salvar checks for
    ''' that.
    ''' </summary>
    Private Function montaListaEDDesacoplar(ByVal tpDesmonte As tpDesmonteEstoque) As SELTETOR.CdvEstoqueSoapWS.estoqueED()

        Dim Lista As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)
        Dim Row As CdvTVGRow

        Try

            Lista = New List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)

            For Each Row In Rows
                montaListaEDDesacoplar(Row, Lista, 0, tpDesmonte)
            Next

            If Lista.Count > 0 Then
                Return Lista.ToArray
            Else
                Return Nothing
            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Adds the selected rows of one subtree to Lista. Origem is the parent's stock number, and
    ''' top-level rows get 0. A row counts as selected when it is checked, or when it has selectable
    ''' children and all of them are selected.
    ''' </summary>
    Private Function montaListaEDDesacoplar(ByVal Linha As CdvTVGRow, ByRef Lista As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED), ByVal Origem As Long, ByVal tpDesmonte As tpDesmonteEstoque)

        Dim mChild As Boolean
        Dim mChassi As Boolean
        Dim row As CdvTVGRow
        Dim ItemEstoque As SELTETOR.CdvEstoqueSoapWS.estoqueED

        Try

            mChild = (Not Linha.ChildRows Is Nothing) AndAlso (Linha.ChildRows.Count > 0)
            ' The chassi test compares the exact short name, so a different spelling is treated as
            ' a normal component.
            mChassi = Linha.ItemED.nomeReduzido = "Conj. Chassi/Monobloco"
            If ((Linha.Checkable AndAlso Linha.Checked(-1)) Or (CType(Linha.FilhasSelecionaveis > 0 And Linha.FilhasSelecionadas = Linha.FilhasSelecionaveis, Boolean))) Then

                'Se for Desmonte Diversos e item do Item é uma ARVORE de desmontagem (escolhido para desmontahem pelo cliente), considera sem filhas
                If tpDesmonte = tpDesmonteEstoque.DesmonteDiversos And mChild And Not mChassi Then Exit Function

                'Se for Desmontar Filhos, mas tem item principal da arvore escolhido para desmontagem, desconsidera ele
                If tpDesmonte = tpDesmonteEstoque.DesmonteFilhos And Not mChild Then Exit Function

                'Aqui esta montando a lista de edDesacoplar para mandar para o WS, o "estoqueED.estoqueOrigem.nroIntEstoque"
                'esta sendo usado para composicao da lista, sendo o nroIntEstoque do Item anterior.
                ItemEstoque = New SELTETOR.CdvEstoqueSoapWS.estoqueED
                ItemEstoque.nroIntEstoque = Linha.ItemED.nroIntEstoque
                ItemEstoque.nroIntEstoqueSpecified = True
                ItemEstoque.estoqueOrigem = New SELTETOR.CdvEstoqueSoapWS.estoqueED
                ' The origin number is what links each entry to its parent once the list is
                ' flattened.
                ItemEstoque.estoqueOrigem.nroIntEstoque = Origem
                ItemEstoque.estoqueOrigem.nroIntEstoqueSpecified = True
                ' indAcoplado is set to "N" only for a row the user checked directly, not for one
                ' selected because all of its children were.
                If Linha.Checkable AndAlso Linha.Checked(-1) Then ItemEstoque.indAcoplado = "N"

                'Se for Desmontagem Diversos, e item do Item é uma ARVORE de desmontagem (escolhido para desmontahem pelo cliente), 
                'Não adiciona pois esta sendo desmontado para trás;
                If Not (tpDesmonte = tpDesmonteEstoque.DesmonteDiversos And mChild And mChassi) Then Lista.Add(ItemEstoque)

            End If

            ' Reached only when neither early exit above fired. An exit also skips this loop, so
            ' in DesmonteDiversos the children of a selected non-chassi parent are never visited,
            ' and in DesmonteFilhos the recursion goes on through parents only.
            If mChild Then
                For Each row In Linha.ChildRows
                    montaListaEDDesacoplar(row, Lista, Linha.ItemED.nroIntEstoque, tpDesmonte)
                Next
            End If

            Return Lista

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Looks only at top-level rows and falls through to the default False when none matches.
    ''' </summary>
    Private Function isConjChassi() As Boolean

        For Each r As CdvTVGRow In Rows
            If r.ItemED.nomeReduzido = "Conj. Chassi/Monobloco" Then Return True
        Next

    End Function

    ''' <summary>
    ''' Example with root R, chosen item C under R, and D under C: R is not marked and recurses; C
    ''' sets the flag and is marked; D is marked with bFilha True, so its own children are skipped;
    ''' the flag is then cleared, so rows after C stay untouched.
    ''' </summary>
    Private Sub DesmonteTotal(ByVal Row As CdvTVGRow, ByVal bChecked As Boolean, ByVal bEnabled As Boolean, ByVal bFilha As Boolean)

        Try

            If Row.ItemED.nroIntEstoque = m_itemEstoque.nroIntEstoque Then
                bFilha = False
                bAchouItemDesmonte = True
            Else
                ' Se for um item derivado do pai a ser desmontado, desmarcar o flag de desmonte (caso esteja marcado)
                If bAchouItemDesmonte Then bFilha = True
            End If

            ' Rows above the chosen item are visited only to reach it and are never marked.
            If bAchouItemDesmonte Then Row.Check(bChecked, bEnabled)

            If Not bFilha Then
                If Not Row.ChildRows Is Nothing Then
                    If Row.ChildRows.Count > 0 Then
                        Dim Aux As CdvTVGRow
                        For Each Aux In Row.ChildRows
                            DesmonteTotal(Aux, bChecked, bEnabled, bFilha)
                        Next
                    End If
                End If
                ' Cleared after each non-child row is handled, so the flag cannot carry over into
                ' sibling subtrees.
                bAchouItemDesmonte = False
            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Function ValidaItens() As Boolean
        Try

            ValidaItens = True
            Dim Row As CdvTVGRow

            For Each Row In Rows
                ' And does not short-circuit, so every row is still validated after a failure and
                ' every offending row gets its error mark.
                ValidaItens = ValidaItens And ValidaItens(Row)
            Next

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Function ValidaItens(ByRef Row As CdvTVGRow) As Boolean
        Try

            ' Both checks run even when the first one fails, so both kinds of error can appear on
            ' the same pass.
            ValidaItens = ValidaComponentePrincipal(Row) And ValidaComponentesDerivados(Row)

            If Not Row.ChildRows Is Nothing Then
                If Row.ChildRows.Count > 0 Then
                    Dim cRow As CdvTVGRow
                    For Each cRow In Row.ChildRows
                        ValidaItens = ValidaItens And ValidaItens(cRow)
                    Next
                End If
            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' When a checked row is marked DerivadaPrincipal, its checkable parent must be checked, and
    ''' every coupled, checkable child of that parent, this row included, must be checked too.
    ''' Errors go on the rows that are missing the check.
    ''' </summary>
    Private Function ValidaComponentePrincipal(ByVal Row As CdvTVGRow) As Boolean

        Dim parent As CdvTVGRow

        Try

            ValidaComponentePrincipal = True

            If Row.DerivadaPrincipal AndAlso Row.Checkable AndAlso Row.Checked(-1) Then

                parent = Row.ParentRow
                If parent.Checkable Then
                    If Not parent.Checked(-1) Then
                        parent.AddError("Componente ORIGINÁRIO deve ser marcado.")
                        ValidaComponentePrincipal = False
                    End If
                End If

                For Each rowDerivada As CdvTVGRow In parent.ChildRows
                    If (rowDerivada.Acoplada AndAlso rowDerivada.Checkable) Then
                        If (Not rowDerivada.Checked(-1)) Then
                            rowDerivada.AddError("Componente deve ser marcado.")
                            ValidaComponentePrincipal = False
                        End If
                    End If
                Next

            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Rejects leaving exactly one selectable child unselected. Example: 4 selectable and 3
    ''' selected give a difference of 1, so the remaining checkable child gets the error, while 2
    ''' unselected children give no error here.
    ''' </summary>
    Private Function ValidaComponentesDerivados(ByVal Row As CdvTVGRow) As Boolean


        Try

            ValidaComponentesDerivados = True

            If Row.ChildRows.Count > 0 Then
                If Row.FilhasSelecionaveis - Row.FilhasSelecionadas = 1 Then
                    For Each r As CdvTVGRow In Row.ChildRows
                        If r.Checkable AndAlso Not r.Checked(-1) Then
                            r.AddError("Não é permitido realizar o desmonte parcial nestas condições.")
                            ValidaComponentesDerivados = False
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            ' Gera exceção
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

End Class
