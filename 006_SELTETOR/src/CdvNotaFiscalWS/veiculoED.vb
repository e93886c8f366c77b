' Declares veiculoED as a partial class extending baseOrgCdvED.
Imports SELTETOR.DominioED
Namespace CdvNotaFiscalWS
Public Partial Class veiculoED
    Inherits baseOrgCdvED

    ''' <summary>
    ''' The body is empty, so Visual Basic implicitly calls the base class's parameterless
    ''' constructor.
    ''' </summary>
    Public Sub New()

    End Sub

End Class
End Namespace
