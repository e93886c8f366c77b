' Lets the user apply one chosen status to a batch of selected stock items and sends the changes
' to the stock SOAP service. The constructor stores the list, creates the service client and fills
' the status combo according to the mode. Confirming passes the selected code to Validar. Validar
' filters the items through HabilitaValidacao and their acceptance state, builds an array of
' change records, calls the service method for the mode, shows a result message and raises
' estoqueAtualizado. The dialog then closes.
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR
Imports NorteNix.Servidor
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util

Public Class FrmConfirmaAvaliacao
    ''' <summary>
    ''' The selection, service client and mode are set once in the constructor and read by Validar
    ''' on every confirmation.
    ''' </summary>
    Private mListaEstoqueED As List(Of estoqueVO)
    Private mEstoqueRN As EstoqueSoapClient
    Private mTpTela As tpAvaliacaoEstoque

    ''' <summary>
    ''' Raised after a batch has been sent, whether the service returned True or False, so listeners
    ''' can reload their stock view.
    ''' </summary>
    Public Event estoqueAtualizado()

    Sub New(ByVal listaEstoque As List(Of estoqueVO), ByVal tpTela As tpAvaliacaoEstoque)
        InitializeComponent()
        ' An empty selection brings up a warning and disposes the form.
        If listaEstoque.Count = 0 Then
            CCdvGen.Aviso("Nenhum item de estoque selecionado.", Me.Text, MsgBoxStyle.OkOnly)
            Me.Dispose()
        End If

        mEstoqueRN = CCdvGen.CreateWS(GetType(EstoqueSoapClient))
        mListaEstoqueED = listaEstoque
        mTpTela = tpTela

        ' Any mode other than AvaliacaoRT is handled as reconditioning, and only that mode
        ' replaces the window title.
        If tpTela = tpAvaliacaoEstoque.AvaliacaoRT Then
            MontaComboAvaliacaoRT()
        Else
            Me.Text = "Recondicionar Estoque"
            MontaComboRecondicionar()
        End If
    End Sub

    Private Sub MontaComboAvaliacaoRT()
        Dim t(3) As avaliacaoED

        ' A blank first entry with no id; while it is selected the confirm handler's null-or-empty
        ' check keeps Validar from running. The reconditioning combo has no such entry.
        t(0) = New avaliacaoED
        t(1) = New avaliacaoED With {.idAvaliacao = "R", .descAvaliacao = "REUTILIZÁVEL"}
        t(2) = New avaliacaoED With {.idAvaliacao = "P", .descAvaliacao = "PASSÍVEL DE REUTILIZAÇÃO"}
        t(3) = New avaliacaoED With {.idAvaliacao = "N", .descAvaliacao = "NÃO REUTILIZÁVEL"}

        cbStatusAvaliacao.Clear()
        cbStatusAvaliacao.AddItem(t)
        ' The one-letter id becomes the combo value, which Validar stores as tpValidacaoRT or
        ' indRecond.
        cbStatusAvaliacao.ValueMember = "idAvaliacao"
        cbStatusAvaliacao.DisplayMember = "descAvaliacao"
    End Sub

    Private Sub MontaComboRecondicionar()
        Dim t(1) As avaliacaoED

        t(0) = New avaliacaoED With {.idAvaliacao = "N", .descAvaliacao = "NÃO RECONDICIONADA"}
        t(1) = New avaliacaoED With {.idAvaliacao = "S", .descAvaliacao = "RECONDICIONADA"}

        cbStatusAvaliacao.Clear()
        cbStatusAvaliacao.AddItem(t)
        cbStatusAvaliacao.ValueMember = "idAvaliacao"
        cbStatusAvaliacao.DisplayMember = "descAvaliacao"
    End Sub

    Private Sub Validar(ByVal sStatusAvaliacao As String)
        Try
            Dim itensNaoAceitos As Boolean
            Dim itensJaAvaliados As Boolean
            Dim listaAlteracoes() As estoqueED = Nothing
            Dim quantidadeItens As Integer

            If Not mListaEstoqueED Is Nothing AndAlso mListaEstoqueED.Count > 0 Then
                Me.Cursor = Cursors.WaitCursor
                For c As Integer = 0 To mListaEstoqueED.Count - 1
                    ' Items failing HabilitaValidacao are skipped and only flagged as already
                    ' validated for the fallback message.
                    If HabilitaValidacao(mListaEstoqueED(c)) Then
                        Dim itemED = mListaEstoqueED(c)
                        If itemED.codSitPecaEstoque = tpCodSitPecaEstoque.Aceito Then
                            ' The array grows by one slot only when a record will be written. In
                            ' reconditioning mode that is only for items with indAptaReposicao
                            ' "N". Example: three eligible accepted items, two with "N", give an
                            ' array of length 2.
                            If mTpTela = tpAvaliacaoEstoque.AvaliacaoRT OrElse (mTpTela = tpAvaliacaoEstoque.Recondicionar AndAlso itemED.indAptaReposicao = "N") Then
                                If listaAlteracoes Is Nothing Then
                                    ReDim listaAlteracoes(0)
                                Else
                                    ReDim Preserve listaAlteracoes(UBound(listaAlteracoes) + 1)
                                End If
                            End If
                            With itemED
                                If mTpTela = tpAvaliacaoEstoque.AvaliacaoRT Then
                                    ' Each write goes to UBound, the slot just added. The
                                    ' Specified flags are set so the SOAP serializer sends the
                                    ' number and date. The operator comes from the server session.
                                    listaAlteracoes(UBound(listaAlteracoes)) = New estoqueED With {.nroIntEstoqueSpecified = True, .nroIntEstoque = itemED.nroIntEstoque, _
                                                                                                   .nroRgRT = NorteNix.Servidor.FunServ.getMTM.Operador, _
                                                                                                   .dthValidacaoRTSpecified = True, _
                                                                                                   .dthValidacaoRT = Date.Now, .tpValidacaoRT = sStatusAvaliacao}
                                    quantidadeItens += 1
                                ElseIf mTpTela = tpAvaliacaoEstoque.Recondicionar Then
                                    If mListaEstoqueED(c).indAptaReposicao = "N" Then
                                        ' Repeats the "N" test so items without a new slot never
                                        ' overwrite an earlier record.
                                        listaAlteracoes(UBound(listaAlteracoes)) = New estoqueED With {.nroIntEstoqueSpecified = True, .nroIntEstoque = itemED.nroIntEstoque, _
                                                                                    .dthRecondSpecified = True, .dthRecond = Date.Now, .indRecond = sStatusAvaliacao}
                                        quantidadeItens += 1
                                    End If
                                End If
                            End With
                        Else
                            itensNaoAceitos = True
                        End If
                    Else
                        itensJaAvaliados = True
                    End If
                Next

                ' All collected records go to the service in a single call.
                If Not listaAlteracoes Is Nothing AndAlso listaAlteracoes.Length > 0 Then
                    If mTpTela = tpAvaliacaoEstoque.AvaliacaoRT Then
                        If mEstoqueRN.alteraEstoqueRT(listaAlteracoes) Then
                            ' quantidadeItens counts records sent and picks the plural or singular
                            ' message.
                            If quantidadeItens > 1 Then
                                CCdvGen.Aviso("Os itens de estoque selecionados foram validados.", Me.Text, MsgBoxStyle.OkOnly)
                            Else
                                CCdvGen.Aviso("O item de estoque selecionado foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                            End If
                        Else
                            CCdvGen.Aviso("Nenhum estoque selecionado foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                        End If
                    ElseIf mTpTela = tpAvaliacaoEstoque.Recondicionar Then
                        If mEstoqueRN.alteraEstoqueRecond(listaAlteracoes) Then
                            If quantidadeItens > 1 Then
                                CCdvGen.Aviso("Os itens de estoque selecionados foram validados.", Me.Text, MsgBoxStyle.OkOnly)
                            Else
                                CCdvGen.Aviso("O item de estoque selecionado foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                            End If
                        Else
                            CCdvGen.Aviso("Nenhum estoque selecionado foi validado.", Me.Text, MsgBoxStyle.OkOnly)
                        End If
                    End If
                    RaiseEvent estoqueAtualizado()
                Else
                    ' When nothing was sent, the not-accepted message wins over the
                    ' already-validated one. If neither flag is set, for example when all
                    ' reconditioning candidates lack "N", no message appears.
                    If itensNaoAceitos Then
                        CCdvGen.Aviso("O item de estoque selecionado é NÃO ACEITO e não pode ser validado.", Me.Text, MsgBoxStyle.OkOnly)
                    ElseIf itensJaAvaliados Then
                        CCdvGen.Aviso("O item de estoque selecionado já está validado.", Me.Text, MsgBoxStyle.OkOnly)
                    End If
                End If

                Me.Cursor = Cursors.Arrow
            Else
                CCdvGen.Aviso("Nenhum item de estoque selecionado.", Me.Text, MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            ' Failures anywhere in the batch are passed to FunGen.TrataErro.
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' An item is eligible only when tpSituacao is "A" and indDesmontado is not "S", both compared
    ''' case-insensitively, and nroNumeroSaida is not above zero. Example: "a", "N", 0 gives True,
    ''' while nroNumeroSaida 5 gives False. After an exception the function falls through and
    ''' returns the default False.
    ''' </summary>
    Private Function HabilitaValidacao(ByVal iItemEDSelecionado As estoqueVO) As Boolean
        Try
            Dim emDeposito As Boolean = String.Equals(iItemEDSelecionado.tpSituacao, "A", StringComparison.OrdinalIgnoreCase)
            Dim isDesmontado As Boolean = String.Equals(iItemEDSelecionado.indDesmontado, "S", StringComparison.OrdinalIgnoreCase)
            Dim hasSaida As Boolean = (iItemEDSelecionado.nroNumeroSaida > 0)

            Return (emDeposito AndAlso (Not isDesmontado) AndAlso (Not hasSaida))
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' With no code selected the dialog stays open. Otherwise it closes after Validar, whatever the
    ''' outcome.
    ''' </summary>
    Private Sub btnConfirmar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirmar.Click
        Try
            If Not String.IsNullOrEmpty(cbStatusAvaliacao.Value) Then
                Validar(cbStatusAvaliacao.Value)
                Me.Close()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' Plain code and description pair used as combo items: idAvaliacao is the value saved and
''' descAvaliacao is the text shown.
''' </summary>
Public Class avaliacaoED

    Public Property idAvaliacao() As String
        Get
            Return mIdAvaliacao
        End Get
        Set(ByVal value As String)
            mIdAvaliacao = value
        End Set
    End Property
    Private mIdAvaliacao As String

    Public Property descAvaliacao() As String
        Get
            Return mDescAvaliacao
        End Get
        Set(ByVal value As String)
            mDescAvaliacao = value
        End Set
    End Property
    Private mDescAvaliacao As String

End Class
