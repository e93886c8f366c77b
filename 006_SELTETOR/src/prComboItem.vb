''' <summary>
''' Pairs a Long value with display text; ToString returns the text shown in list controls.
''' </summary>
Public Class prComboItem

    Public Valor As Long
    Public Texto As String

    Public Overrides Function ToString() As String
        Return Texto
    End Function
End Class
