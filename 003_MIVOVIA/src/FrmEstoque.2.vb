Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS
Imports System.Windows.Forms
Imports NorteNix.MDI
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais

Partial Public Class FrmEstoque
    Inherits NorteNix.MDI.Forms.BaseDadosControle


    Private Sub MontaDerivadas(ByVal listaDerivadas As estoqueHierarquicoVO)
        Try
            Dim itemX As New System.Windows.Forms.ListViewItem
            Dim Imagem As Integer = 0

            lsvEstoqueDerivados.View = View.Details
            lsvEstoqueDerivados.FullRowSelect = True

            If Not listaDerivadas.listaFilhos Is Nothing Then
                Dim idxFilho As Integer
                For idxFilho = 0 To listaDerivadas.listaFilhos.Length - 1
                    itemX = New ListViewItem(listaDerivadas.listaFilhos(idxFilho).nomeReduzido, 0)

                    itemX.SubItems.Add(IIf(listaDerivadas.listaFilhos(idxFilho).indAcoplado = "S", "Sim", "Não"))

                    itemX.IndentCount = 0
                    ' Only coupled parts ("S") are listed.
                    If listaDerivadas.listaFilhos(idxFilho).indAcoplado = "S" Then
                        lsvEstoqueDerivados.Items.Add(itemX)
                    End If

                    ' Grandchildren are checked even when their parent was not listed, so one can
                    ' appear indented with no visible parent.
                    If Not listaDerivadas.listaFilhos(idxFilho).listaFilhos Is Nothing Then
                        Dim idxNeto As Integer

                        For idxNeto = 0 To listaDerivadas.listaFilhos(idxFilho).listaFilhos.Length - 1
                            ' The last grandchild gets image 0 and the others image 1; with three
                            ' grandchildren, indexes 0 and 1 get 1 and index 2 gets 0.
                            Imagem = IIf(idxNeto = listaDerivadas.listaFilhos(idxFilho).listaFilhos.Length - 1, 0, 1)

                            itemX = New ListViewItem(listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).nomeReduzido, Imagem)

                            itemX.SubItems.Add(IIf(listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).indAcoplado = "S", "Sim", "Não"))

                            itemX.IndentCount = 1
                            If listaDerivadas.listaFilhos(idxFilho).listaFilhos(idxNeto).indAcoplado = "S" Then
                                lsvEstoqueDerivados.Items.Add(itemX)
                            End If
                        Next
                    End If
                Next

                ResizeListDerivadas()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ResizeListDerivadas()
        Try
            ' The first column takes all but 250 pixels; a 600-pixel list gives it 350.
            lsvEstoqueDerivados.Columns(0).Width = lsvEstoqueDerivados.Width - 250
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btFechar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        If Valida() Then
            ' When the combo is hidden, the stored condition is left unchanged and only the notes
            ' are copied.
            If Me.cbSituacaoPeca.Visible Then
                ' A changed condition clears the RT number and sets the RT validation date to
                ' Date.MinValue; keeping the same condition leaves both as they were.
                If Me.mEstoqueED.codSitPecaEstoque <> Me.cbSituacaoPeca.Value Then
                    Me.mEstoqueED.nroRgRT = String.Empty
                    Me.mEstoqueED.dthValidacaoRT = Date.MinValue
                End If
                Me.mEstoqueED.codSitPecaEstoque = Me.cbSituacaoPeca.Value
            End If
            Me.mEstoqueED.txtObs = Me.txtObs.Text

            ' Listeners are told only after a successful save, and before the form closes.
            If Salva() Then
                CCdvGen.Aviso("Alteração efetuada com sucesso!", "Confirmação de operação", MsgBoxStyle.OkOnly)
                RaiseEvent estoqueAtualizado()
                Me.Close()
            End If


        End If
    End Sub

    Public Delegate Sub estoqueAtualizadoEventHandler()
End Class
