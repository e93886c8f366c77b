' Stand-in for PRD1LibC (VB6 library): reading of the program's settings file.
' The settings live in TELTALIX\D1\Comum\prCaminhos.ini under Program Files, the same file the
' program's Paths class reads (under Mono Program Files is "", so the path is relative to the
' folder the program starts in).
Friend Module Configuracao

    Friend Function ArquivoConfiguracao() As String
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "TELTALIX", "D1", "Comum", "prCaminhos.ini")
    End Function

    ''' <summary>
    ''' Value of a key of a section, or sPadrao when the file, the section or the key is missing.
    ''' </summary>
    Friend Function Le(ByVal sSecao As String, ByVal sChave As String, Optional ByVal sPadrao As String = "") As String
        If Not IO.File.Exists(ArquivoConfiguracao) Then Return sPadrao
        Dim bNaSecao As Boolean = False
        For Each sLinha As String In IO.File.ReadAllLines(ArquivoConfiguracao)
            sLinha = sLinha.Trim
            If sLinha.StartsWith("[") Then
                bNaSecao = String.Equals(sLinha.Trim("["c, "]"c), sSecao, StringComparison.OrdinalIgnoreCase)
            ElseIf bNaSecao AndAlso sLinha.Contains("=") AndAlso Not sLinha.StartsWith(";") Then
                Dim i As Integer = sLinha.IndexOf("="c)
                If String.Equals(sLinha.Substring(0, i).Trim, sChave, StringComparison.OrdinalIgnoreCase) Then
                    Return sLinha.Substring(i + 1).Trim
                End If
            End If
        Next
        Return sPadrao
    End Function

    Friend Function CaminhoD1(ByVal sArquivo As String) As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(ArquivoConfiguracao), sArquivo)
    End Function

End Module
