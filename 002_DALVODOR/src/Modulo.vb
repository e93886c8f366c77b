''' <summary>
''' Gives the project lazy access to this module's database, reached through the shared Geral
''' instance, which must be constructed first.
''' </summary>
Module Modulo

    Private moMDB As NorteNix.MDI.GDD.PRDataBase
    Public Function goMDB() As NorteNix.MDI.GDD.PRDataBase
        Try
            ' Opened on the first call and then reused.
            If moMDB Is Nothing Then
                moMDB = goTrataBD.AbrePRBanco()
            End If

            Return moMDB
        Catch ex As System.Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    Public Function goTrataBD() As NorteNix.MDI.GDD.ManutBD
        Return Geral.goGeral.getManutBD
    End Function

    Public Sub Encerrar()

    End Sub
End Module
