''' <summary>
''' ObterPlacaChassi joins plate and chassis with " / " only when both are non-empty. For example,
''' "A" and "B" give "A / B", while an empty plate gives just the chassis. TamanhoArquivoUnidade
''' shows values under 1000 as bytes and divides larger values by powers of 1024. For example, 1000
''' becomes 0.98 KB, with two decimals in the current culture's format.
''' </summary>
Public Class Utils

    ''' Preencher placa devidamente garantindo o separador quando existir singular
    Public Shared Function ObterPlacaChassi(placa As String, chassi As String) As String
        Dim placachassi As String = placa
        If Not String.IsNullOrEmpty(placa) AndAlso Not String.IsNullOrEmpty(chassi) Then
            placachassi = placachassi & " / "
        End If

        placachassi = placachassi & chassi

        Return placachassi
    End Function

    Public Shared Function TamanhoArquivoUnidade(bytes As Long) As String
        If (bytes < 1000) Then
            Return bytes & " bytes"
        ElseIf (bytes < 1024 * 1024) Then
            Return FormatNumber(bytes / 1024, 2) & " KB"
        ElseIf (bytes < 1024 * 1024 * 1024) Then
            Return FormatNumber(bytes / (1024 * 1024), 2) & " MB"
        ElseIf (bytes < 1024L * 1024 * 1024 * 1024) Then
            Return FormatNumber(bytes / (1024 * 1024 * 1024), 2) & " GB"
        Else
            Return FormatNumber(bytes / (1024L * 1024 * 1024 * 1024), 2) & " TB"
        End If
    End Function

End Class
