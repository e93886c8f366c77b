''' <summary>
''' Report preview: Modulo.PreviewRPT puts the report in CrystalViewer, which shows, prints and
''' exports it.
''' </summary>
Public Class FrmPreview

End Class
