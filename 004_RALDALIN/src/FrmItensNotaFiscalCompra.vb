' Lets the user edit the line items of a purchase invoice that a search control locates. When the
' search changes, the NFChange handler empties the items grid and disables every editing button.
' ValidaNF (run from OK, from the invoice constructor, or after save-and-new) locks the search and
' copies the located invoice into the grid. It then re-enables the buttons. Save persists the
' grid. Save-and-new also clears both controls and re-runs ValidaNF.
Imports SELTETOR.CdvTVGNFSearch
Imports SELTETOR
Imports SELTETOR.CdvTVGItensNF

Public Class FrmItensNotaFiscalCompra


    Public Sub New()

        InitializeComponent()

        Try
            ' When CDVLogado is false, the five editing buttons are hidden. This hiding is
            ' independent of the Enabled state that the other handlers set.
            If CCdvGen.CDVLogado = False Then
                btnAdicionar.Visible = False
                btnRemover.Visible = False
                btnLimpar.Visible = False
                btnSalvar.Visible = False
                btnSalvarNovo.Visible = False
                CdvTVGNFSearch.LockSearch(False)
            End If
            CCdvGen.CarregarTabelasLocais()

        Catch ex As Exception
            ' Each handler rethrows a new exception with the same message and the original as its
            ' inner exception.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalWS.notaFiscalED)

        ' Chaining to the parameterless constructor means the components exist, the login-based
        ' hiding has run and the local tables are loaded before any invoice is loaded.
        Me.New()

        Try
            If Not notaFiscalED Is Nothing Then
                ' Only a positive internal number triggers a load; zero or negative leaves the
                ' form waiting for a manual search.
                If notaFiscalED.nroIntNotaFiscal > 0 Then
                    CdvTVGNFSearch.CarregaNF(notaFiscalED.nroIntNotaFiscal)
                    ValidaNF()
                End If
                ' This runs whenever a non-null invoice is passed, even if no load happened above.
                If NorteNix.Servidor.FunServ.getMTM().CalmetecLogado Then
                    CdvTVGNFSearch.LockSearch(False)
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


    Private Sub CdvTVGNFItens_EstadoAlterado(ByVal bExisteSelecao As Boolean) Handles CdvTVGNFItens.EstadoAlterado
        Try
            btnRemover.Enabled = bExisteSelecao
        Catch ex As Exception
            ' If setting Enabled from the selection flag throws, Remover is left enabled instead.
            btnRemover.Enabled = True
        End Try
    End Sub

    Private Sub CdvTVGNFSearch_NFChange() Handles CdvTVGNFSearch.NFChange
        Try
            ' OK stays usable only while the search reports a located invoice, and editing stays
            ' off until ValidaNF turns it back on.
            PrOkCancelarAjuda.OKEnabled = CdvTVGNFSearch.NotaFiscalLocalizada
            CdvTVGNFItens.Clear()
            btnAdicionar.Enabled = False
            btnRemover.Enabled = False
            btnLimpar.Enabled = False
            btnSalvar.Enabled = False
            btnSalvarNovo.Enabled = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub ValidaNF()
        Try
            ' ValidaNF does nothing unless the search reports a located invoice.
            If (CdvTVGNFSearch.NotaFiscalLocalizada) Then
                CdvTVGNFSearch.LockSearch(True)
                ' The items grid takes the SoapWS invoice type, so the invoice found is copied across.
                Dim notaFiscalED As Object = New CdvNotaFiscalSoapWS.notaFiscalED
                NorteNix.Util.FunGen.ClonarObjeto(notaFiscalED, CdvTVGNFSearch.NotaFiscalED)
                CdvTVGNFItens.Inicializar(notaFiscalED)
                ' OK is turned off once the grid holds this invoice, and the next NFChange turns
                ' it back on.
                PrOkCancelarAjuda.OKEnabled = False
                btnAdicionar.Enabled = True
                btnRemover.Enabled = True
                btnLimpar.Enabled = True
                btnSalvar.Enabled = True
                btnSalvarNovo.Enabled = True
                CdvTVGNFItens.VerificaSelecao(-1)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            ValidaNF()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnAdicionar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnAdicionar.Click
        Try
            CdvTVGNFItens.AddRow(Nothing, Nothing)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnSalvar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click

        Try
            ' The message appears only when Salvar returns True; a False result gives no feedback
            ' here.
            If CdvTVGNFItens.Salvar() Then
                MsgBox("Registros Salvos com Sucesso.")
            End If
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            CdvTVGNFItens.Clear()
            CdvTVGNFSearch.LimpaDados()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            CdvTVGNFItens.RemoveCheckedRows(String.Empty)
            ' If the removal leaves zero rows, one new row is added so the grid always keeps at
            ' least one row.
            If CdvTVGNFItens.RowCount(True) = 0 Then
                CdvTVGNFItens.AddRow()
            End If
            CdvTVGNFItens.VerificaSelecao()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnSalvarNovo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvarNovo.Click
        Try
            If CdvTVGNFItens.Salvar() Then
                MsgBox("Registros Salvos com Sucesso.")
                CdvTVGNFSearch.LimpaDados()
                CdvTVGNFItens.Clear()
                ' After LimpaDados, ValidaNF re-enables editing only if the search still reports a
                ' located invoice.
                ValidaNF()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
