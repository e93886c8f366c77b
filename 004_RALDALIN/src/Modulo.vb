' Gives the rest of the module one shared database handle. goMDB opens it lazily through the
' maintenance object taken from the Geral singleton, then caches it for later calls.
Imports NorteNix
Module Modulo
    '----------------------------------------------------------------------------------------------------------------
    Private moMDB As NorteNix.MDI.GDD.PRDataBase
    '----------------------------------------------------------------------------------------------------------------
    Public Function goMDB() As NorteNix.MDI.GDD.PRDataBase
        Try
            If moMDB Is Nothing Then
                ' If AbrePRBanco throws, the field stays Nothing and the next call tries to open
                ' the database again.
                moMDB = goTrataBD.AbrePRBanco
            End If
            Return moMDB
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    '----------------------------------------------------------------------------------------------------------------
    Public Function goTrataBD() As NorteNix.MDI.GDD.ManutBD
        ' Geral.goGeral is Nothing until a Geral has been constructed, and calling this before
        ' then throws a NullReferenceException.
        Return Geral.goGeral.getManutBD
    End Function
    '----------------------------------------------------------------------------------------------------------------
    Public Sub Encerrar()
    End Sub
    '----------------------------------------------------------------------------------------------------------------
End Module
