' Lists estoqueVO records in the dtgDesmonte grid and generates identification labels from them.
' The constructor stores the array and calls MontaTela to load the grid, dtgDesmonte_CellAddValue
' supplies each cell's text, and the menu handler passes the stored array to label generation.
Imports SELTETOR.CdvEstoqueSoapWS
Imports NorteNix.Util.FunGen

Public Class FrmEstoqueEtiqueta

    Private mListaEstoqueReduzED() As estoqueVO


    Public Sub New(ByVal ListaEstoqueReduzED() As estoqueVO)
        Call InitializeComponent()
        ' A Nothing list skips detail setup and grid loading, leaving the field Nothing.
        If ListaEstoqueReduzED Is Nothing = False Then
            mListaEstoqueReduzED = ListaEstoqueReduzED
            Call SELTETOR.CCdvGen.SetaFormDetalhes(Me, True)
            Call MontaTela()
        End If
    End Sub

    Private Sub MontaTela()
        Try
            ' An empty array leaves the grid empty and the print button settings unchanged.
            If mListaEstoqueReduzED.Length > 0 Then
                Call dtgDesmonte.AddElemento(mListaEstoqueReduzED)
                Call dtgDesmonte.AjustaTamanhoColunas()
                dtgDesmonte.BotaoImprimirEnabled = True
                dtgDesmonte.BotaoImprimirVisible = True
            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgDesmonte_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgDesmonte.CellAddValue
        Try
            Dim ObjED = CType(e.ObjetoED, estoqueVO)
            Select Case e.ColunaED.Name
                Case "nroSequencialCdv"
                    e.ValorCelula = ObjED.nroSequencialCdv
                Case "nomeComponente"
                    e.ValorCelula = ObjED.nomeComponente
                ' The flag shows as a description rather than its raw value; other column names
                ' get no value here.
                Case "indImpressaoEtiqueta"
                    e.ValorCelula = SELTETOR.CCdvGen.BuscaDescricaoSimNao(ObjED.indImpressaoEtiqueta)
            End Select
            ObjED = Nothing
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgDesmonte_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgDesmonte.ItemMenuClicado

        Select Case e.sToolName
            Case "mnuPRLObjEtiqueta"
                ' Sends the whole stored array, not only selected rows; errors here are not passed
                ' to TrataErro.
                SELTETOR.CCdvGen.GerarEtiquetaIdentificacao(mListaEstoqueReduzED)
        End Select

    End Sub

End Class
