' Shows a form whose two tabs and labels can be printed. The print button opens a preview bound to
' PrintDocument1, and its PrintPage handler draws the form title, each tab caption and each
' label's text down the left margin. Each block is moved down with funNovaLinha.
Namespace MDI.Forms
Friend Class Requisitos

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub


    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim t As New Windows.Forms.PrintPreviewDialog
        t.Document = Me.PrintDocument1
        t.ShowDialog()
        ' ShowDialog is modal, so Dispose runs only after the preview is closed.
        t.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' CInt rounds the label's font size (8.25 becomes 8), and both Verdana fonts use that
        ' size.
        Dim nTam As Integer = CInt(Me.lblConfigMin.Font.Size)
        Dim iTop, iLeft As Integer

        Using fNegrito As New Font("verdana", nTam, FontStyle.Bold), fNormal As New Font("verdana", nTam, FontStyle.Regular)
            With e.Graphics

                iTop = e.MarginBounds.Top
                iLeft = e.MarginBounds.Left

                .DrawString(Me.Text, fNegrito, Brushes.Black, iLeft, iTop)
                iTop = funNovaLinha(iTop, nTam)
                .DrawString(tabConfigMin.Text, fNegrito, Brushes.Black, iLeft, iTop)
                iTop = funNovaLinha(iTop, nTam)
                .DrawString(lblConfigMin.Text, fNormal, Brushes.Black, iLeft, iTop)
                ' The step after this text uses the label's on-screen height rather than the font
                ' size, so it follows the label's displayed height.
                iTop = funNovaLinha(iTop, lblConfigMin.Height)
                .DrawString(tabConfigRec.Text, fNegrito, Brushes.Black, iLeft, iTop)
                iTop = funNovaLinha(iTop, nTam)
                ' HasMorePages is never set, so everything is drawn on one page.
                .DrawString(lblConfigRec.Text, fNormal, Brushes.Black, iLeft, iTop)

            End With
        End Using

    End Sub

    Private Function funNovaLinha(ByVal iTop As Integer, ByVal iHeight As Integer) As Integer
        ' Adds a fixed 20-unit gap to the block height, so top 100 with size 8 gives 128.
        funNovaLinha = iTop + iHeight + 20
    End Function

End Class
End Namespace
