' Stand-in for the CrystalDecisions.Shared types named by the generated report classes of
' PRACDVRPT (RelAvaliacaoNotaFiscal.Designer.vb).
Namespace CrystalDecisions.Shared

    ''' <summary>A report parameter.</summary>
    Public Interface IParameterField
        ReadOnly Property Name As String
    End Interface

    ''' <summary>Export settings; named only by the generated classes' ToolboxBitmap attribute.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>The request a cached report is made for.</summary>
    Public Class RequestContext
    End Class

End Namespace
