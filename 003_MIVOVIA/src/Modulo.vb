' Opens the stock list form (FrmEstoqueLista) in one of three ways: as a search whose picked stock
' items are returned, or tied to an invoice with or without a vehicle plate. Every entry point
' rethrows any error as a new Exception carrying the same message.
Imports NorteNix.Util
Imports System.Windows.Forms
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports NorteNix.MDI.GDD

Module Modulo

    Public Function goTrataBD() As ManutBD
        Return Geral.goGeral.getManutBD
    End Function

    Public Function PesquisaEstoque(ByVal estoquePesqED As estoquePesqED) As List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)
        Try
            ' Starts empty, so the caller gets an empty list rather than Nothing when nothing is
            ' picked.
            Dim estoquesSelecionados As New List(Of SELTETOR.CdvEstoqueSoapWS.estoqueED)
            ' The constructor shows the form as a dialog and, through the ByRef list, hands back
            ' the stock items picked in it.
            Dim lForm As New FrmEstoqueLista(estoquePesqED, estoquesSelecionados)
            lForm = Nothing
            Return estoquesSelecionados
        Catch ex As Exception
            ' The original exception is kept as InnerException, so its stack trace is not lost.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Public Sub EstoqueLista(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            ' Passes an empty plate, which is the only difference from EstoqueListaVeiculo.
            Dim lForm As New FrmEstoqueLista(notaFiscalED, "")
            Call ShowForm(lForm, False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub EstoqueListaVeiculo(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED, ByVal placaVeiculo As String)
        Try
            Dim lForm As New FrmEstoqueLista(notaFiscalED, placaVeiculo)
            Call ShowForm(lForm, False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Module
