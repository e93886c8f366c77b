' Shows, in a detail list, the derived stock items of a given stock record, which a SOAP stock
' service returns as a two-level hierarchy. The constructor adjusts the layout when no user is
' logged in, creates the service client, calls ClonarObjeto with the form's field and the passed
' record, and fills the screen only when that call returns True. MontaTela queries the service and
' passes the result to MontaDerivadas, which walks children and grandchildren and lists only those
' flagged coupled. Each step sends exceptions to the shared TrataErro handler instead of raising
' them.
Imports SELTETOR
Public Class FrmDerivado
#Region "Declarações"
    Private mEstoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    Private mEstoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED
#End Region


    Public Sub New(ByVal estoqueED As SELTETOR.CdvEstoqueSoapWS.estoqueED)
        ' Chamada necessária pelo Windows Form Designer.
        InitializeComponent()
        Try
            ' Must follow InitializeComponent, since it changes designer-created controls.
            verificaLogado()
            mEstoqueRN = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient))

            ' MontaTela reads mEstoqueED, so the screen is built only when ClonarObjeto reports
            ' success; otherwise the form stays empty.
            If NorteNix.Util.FunGen.ClonarObjeto(mEstoqueED, estoqueED) Then
                MontaTela()
                SELTETOR.CCdvGen.SetaFormDetalhes(Me, True)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub verificaLogado()
        If Not SELTETOR.CCdvGen.CDVLogado Then
            Me.txtCredenciado.ReadOnly = True
            Me.txtCredenciado.Visible = False
            Me.pnCredenciado.Visible = False
            ' Moves the filter panel up into the hidden panel's place so no gap is left.
            Me.pnFiltros.Top = Me.pnCredenciado.Top
        End If
    End Sub

    Private Sub MontaTela()

        Dim estoqueDerivados As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO

        Try

            If SELTETOR.CCdvGen.CDVLogado Then
                Me.txtCredenciado.Text = mEstoqueED.codCredenciado.ToString
            End If

            ' The result's listaFilhos may be Nothing, in which case nothing is listed.
            estoqueDerivados = mEstoqueRN.consultaHierarquicaEstoque(mEstoqueED, True)

            If estoqueDerivados.listaFilhos IsNot Nothing Then
                MontaDerivadas(estoqueDerivados)
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub MontaDerivadas(ByVal listaDerivadas As SELTETOR.CdvEstoqueSoapWS.estoqueHierarquicoVO)
        Try

            Dim itemListView As New ListViewItem
            Dim intNivel As Integer = 0

            Me.lsvEstoqueDerivados.View = View.Details
            Me.lsvEstoqueDerivados.FullRowSelect = True

            If listaDerivadas.listaFilhos IsNot Nothing Then
                For intFilho As Integer = 0 To listaDerivadas.listaFilhos.Length - 1

                    ' The row is built for every child, even though only coupled ones are added
                    ' below.
                    itemListView = New ListViewItem(listaDerivadas.listaFilhos(intFilho).nomeReduzido) 'Nome do componente
                    itemListView.SubItems.add(listaDerivadas.listaFilhos(intFilho).nroSequencialCdv.ToString)
                    itemListView.SubItems.Add(IIf(listaDerivadas.listaFilhos(intFilho).indAcoplado = "S", "Sim", "Não"))

                    itemListView.IndentCount = 0
                    If listaDerivadas.listaFilhos(intFilho).indAcoplado = "S" Then
                        'Popula ListView
                        Me.lsvEstoqueDerivados.Items.Add(itemListView)
                    End If

                    ' Grandchildren are scanned even when their parent was not added, so a coupled
                    ' grandchild of an uncoupled child appears at indent 1 with no parent row
                    ' above it.
                    If listaDerivadas.listaFilhos(intFilho).listaFilhos IsNot Nothing Then
                        For intFilho2 As Integer = 0 To listaDerivadas.listaFilhos(intFilho).listaFilhos.Length - 1
                            ' Image index 0 for the last grandchild and 1 for the others; with
                            ' three grandchildren they get 1, 1, 0.
                            intNivel = IIf(intFilho2 = listaDerivadas.listaFilhos(intFilho).listaFilhos.Length - 1, 0, 1)
                            itemListView = New ListViewItem(listaDerivadas.listaFilhos(intFilho).listaFilhos(intFilho2).nomeReduzido, intNivel) 'Nome do componente
                            itemListView.SubItems.Add(listaDerivadas.listaFilhos(intFilho).listaFilhos(intFilho2).nroSequencialCdv.ToString)
                            itemListView.SubItems.Add(IIf(listaDerivadas.listaFilhos(intFilho).listaFilhos(intFilho2).indAcoplado = "S", "Sim", "Não"))

                            itemListView.IndentCount = 1
                            If listaDerivadas.listaFilhos(intFilho).listaFilhos(intFilho2).indAcoplado = "S" Then
                                'Popula ListView
                                Me.lsvEstoqueDerivados.Items.Add(itemListView)
                            End If
                        Next
                    End If

                Next
            End If

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub



    Private Sub btFechar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Any failure while closing goes to the same shared handler as the other methods.
            Me.Close()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
