Namespace Util

    ''' <summary>
    ''' Leitura e gravação de arquivos INI ([secao] e linhas chave=valor). Seções e chaves são
    ''' comparadas sem diferenciar maiúsculas, como no Windows.
    ''' </summary>
    Public Class ArquivoIni

        Private Sub New()
        End Sub

        '===================================================================================================
        ''' <summary>
        ''' Retorna o valor da chave, ou sPadrao quando o arquivo, a seção ou a chave não existe.
        ''' </summary>
        Public Shared Function Le(ByVal sSecao As String, ByVal sChave As String, ByVal sArquivo As String, ByVal sPadrao As String) As String
            Dim linhas As List(Of String) = LeLinhas(sArquivo)
            Dim iIni, iFim As Integer
            If Not AchaSecao(linhas, sSecao, iIni, iFim) Then Return sPadrao
            Dim i As Integer = AchaChave(linhas, sChave, iIni, iFim)
            If i < 0 Then Return sPadrao
            Return Valor(linhas(i))
        End Function

        '===================================================================================================
        ''' <summary>
        ''' Grava a chave na seção, criando o arquivo e a seção quando não existem.
        ''' </summary>
        Public Shared Sub Grava(ByVal sSecao As String, ByVal sChave As String, ByVal sValor As String, ByVal sArquivo As String)
            Dim linhas As List(Of String) = LeLinhas(sArquivo)
            Dim iIni, iFim As Integer
            Dim sLinha As String = sChave & "=" & sValor
            If Not AchaSecao(linhas, sSecao, iIni, iFim) Then
                linhas.Add("[" & sSecao & "]")
                linhas.Add(sLinha)
            Else
                Dim i As Integer = AchaChave(linhas, sChave, iIni, iFim)
                If i >= 0 Then
                    ' The key keeps the spelling it already has in the file.
                    linhas(i) = linhas(i).Substring(0, linhas(i).IndexOf("="c)).Trim & "=" & sValor
                Else
                    ' A nova chave fica depois da última linha não vazia da seção.
                    Dim j As Integer = iFim
                    Do While j > iIni + 1 AndAlso linhas(j - 1).Trim = ""
                        j -= 1
                    Loop
                    linhas.Insert(j, sLinha)
                End If
            End If
            GravaLinhas(sArquivo, linhas)
        End Sub

        '===================================================================================================
        ''' <summary>
        ''' Retorna as entradas chave=valor da seção, cada uma terminada por um caractere nulo
        ''' ("" quando a seção não existe).
        ''' </summary>
        Public Shared Function LeSecao(ByVal sSecao As String, ByVal sArquivo As String) As String
            Dim linhas As List(Of String) = LeLinhas(sArquivo)
            Dim iIni, iFim As Integer
            Dim sb As New System.Text.StringBuilder
            If AchaSecao(linhas, sSecao, iIni, iFim) Then
                For i As Integer = iIni + 1 To iFim - 1
                    If EhEntrada(linhas(i)) Then
                        sb.Append(linhas(i).Substring(0, linhas(i).IndexOf("="c)).Trim & "=" & Valor(linhas(i)) & vbNullChar)
                    End If
                Next
            End If
            Return sb.ToString
        End Function

        '===================================================================================================
        ''' <summary>
        ''' Remove a seção inteira (cabeçalho e chaves) do arquivo.
        ''' </summary>
        Public Shared Sub LimpaSecao(ByVal sSecao As String, ByVal sArquivo As String)
            Dim linhas As List(Of String) = LeLinhas(sArquivo)
            Dim iIni, iFim As Integer
            If AchaSecao(linhas, sSecao, iIni, iFim) Then
                linhas.RemoveRange(iIni, iFim - iIni)
                GravaLinhas(sArquivo, linhas)
            End If
        End Sub

#Region "METODOS PRIVATE"

        Private Shared Function LeLinhas(ByVal sArquivo As String) As List(Of String)
            ' A missing file reads as empty. The file is opened rather than tested with File.Exists,
            ' which misses relative paths written with backslashes under Mono.
            If sArquivo <> "" Then
                Try
                    Return New List(Of String)(System.IO.File.ReadAllLines(sArquivo, System.Text.Encoding.Default))
                Catch ex As System.IO.IOException
                End Try
            End If
            Return New List(Of String)
        End Function

        Private Shared Sub GravaLinhas(ByVal sArquivo As String, ByVal linhas As List(Of String))
            Dim sPasta As String = System.IO.Path.GetDirectoryName(sArquivo)
            If sPasta <> "" AndAlso Not System.IO.Directory.Exists(sPasta) Then System.IO.Directory.CreateDirectory(sPasta)
            System.IO.File.WriteAllLines(sArquivo, linhas.ToArray, System.Text.Encoding.Default)
        End Sub

        ''' <summary>
        ''' iIni recebe a linha do cabeçalho; iFim, a linha do próximo cabeçalho (ou o total de linhas).
        ''' </summary>
        Private Shared Function AchaSecao(ByVal linhas As List(Of String), ByVal sSecao As String, ByRef iIni As Integer, ByRef iFim As Integer) As Boolean
            iIni = -1
            For i As Integer = 0 To linhas.Count - 1
                Dim s As String = linhas(i).Trim
                If s.StartsWith("[") AndAlso s.EndsWith("]") Then
                    If iIni >= 0 Then
                        iFim = i
                        Return True
                    End If
                    If String.Compare(s.Substring(1, s.Length - 2).Trim, sSecao.Trim, True) = 0 Then iIni = i
                End If
            Next
            iFim = linhas.Count
            Return iIni >= 0
        End Function

        Private Shared Function AchaChave(ByVal linhas As List(Of String), ByVal sChave As String, ByVal iIni As Integer, ByVal iFim As Integer) As Integer
            For i As Integer = iIni + 1 To iFim - 1
                If EhEntrada(linhas(i)) AndAlso String.Compare(linhas(i).Substring(0, linhas(i).IndexOf("="c)).Trim, sChave.Trim, True) = 0 Then
                    Return i
                End If
            Next
            Return -1
        End Function

        Private Shared Function EhEntrada(ByVal sLinha As String) As Boolean
            Return sLinha.IndexOf("="c) > 0 AndAlso Not sLinha.TrimStart.StartsWith(";")
        End Function

        Private Shared Function Valor(ByVal sLinha As String) As String
            Dim s As String = sLinha.Substring(sLinha.IndexOf("="c) + 1).Trim
            ' Aspas em volta do valor inteiro são retiradas, como faz o Windows.
            If s.Length >= 2 AndAlso s.StartsWith("""") AndAlso s.EndsWith("""") Then s = s.Substring(1, s.Length - 2)
            Return s
        End Function

#End Region

    End Class

End Namespace
