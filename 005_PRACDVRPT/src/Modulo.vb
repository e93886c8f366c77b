''' <summary>
''' Lazily opens one database handle through the ManutBD taken from Geral.goGeral and caches it, so
''' a Geral must exist before goMDB is first called, and later calls reuse the same handle.
''' PreviewRPT binds a Crystal report to a new FrmPreview viewer, refreshes it, sets the window
''' title and shows the form.
''' </summary>
Friend Module Modulo

    '   Abre o Banco
    Private moMDB As NorteNix.MDI.GDD.PRDataBase

    Public Function goMDB() As NorteNix.MDI.GDD.PRDataBase

        Try

            If moMDB Is Nothing Then
                moMDB = goTrataBD.AbrePRBanco
            End If

            Return moMDB

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Public Function goTrataBD() As NorteNix.MDI.GDD.ManutBD
        Return Geral.goGeral.getManutBD
    End Function

    Public Sub Encerrar()
    End Sub

    Public Sub PreviewRPT(ByRef rptSource As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal rptText As String)
        Try

            '   Form preview
            Dim FRM_Preview As New FrmPreview

            '   Source do documento
            FRM_Preview.CrystalViewer.ReportSource = rptSource
            '   Apresentar o relatório
            FRM_Preview.CrystalViewer.Refresh()

            FRM_Preview.Text = rptText

            '   Mostra Relatório
            NorteNix.Util.FunGen.ShowForm(FRM_Preview, False)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

End Module
