Namespace Controls.Gerais
''' <summary>
''' Converts the RTF of a prEditorRTF to HTML: paragraphs, line breaks, tabs, bold, italic,
''' underline and the special characters (\'hh and \uN). Font, colour and picture tables are
''' skipped. Options: "+H" wraps the result in an html/body document and "F=n" puts it inside a
''' font of size n; other options are ignored.
''' </summary>
Friend Class rtf2html

    Public Function rtf2html3(ByVal sRTF As String, ByVal sOpcoes As String) As String
        Dim sb As New System.Text.StringBuilder
        ' Per group: bold, italic, underline and whether the group is skipped.
        Dim pilha As New Stack(Of Boolean())
        Dim estado As Boolean() = {False, False, False, False}
        Dim i As Integer = 0
        Dim iBytesUnicode As Integer = 1
        Dim iPular As Integer = 0

        sRTF = sRTF & ""
        Do While i < sRTF.Length
            Dim c As Char = sRTF.Chars(i)
            If c = "{"c Then
                pilha.Push(CType(estado.Clone, Boolean()))
                i += 1
                ' {\* ...} and the known tables are destinations that hold no text.
                If String.CompareOrdinal(sRTF, i, "\*", 0, 2) = 0 Then estado(3) = True
            ElseIf c = "}"c Then
                Dim anterior As Boolean() = If(pilha.Count > 0, pilha.Pop, estado)
                Ajusta(sb, estado, anterior)
                estado = anterior
                i += 1
            ElseIf c = "\"c Then
                i += 1
                If i >= sRTF.Length Then Exit Do
                c = sRTF.Chars(i)
                If c = "'"c AndAlso i + 2 < sRTF.Length Then
                    If iPular > 0 Then
                        iPular -= 1
                    ElseIf Not estado(3) Then
                        Texto(sb, ChrW(Convert.ToInt32(sRTF.Substring(i + 1, 2), 16)).ToString)
                    End If
                    i += 3
                ElseIf Not Char.IsLetter(c) Then
                    ' Escaped symbol: \\ \{ \} and \~ (non-breaking space).
                    If Not estado(3) Then Texto(sb, If(c = "~"c, ChrW(160).ToString, c.ToString))
                    i += 1
                Else
                    Dim iIni As Integer = i
                    Do While i < sRTF.Length AndAlso Char.IsLetter(sRTF.Chars(i))
                        i += 1
                    Loop
                    Dim sPalavra As String = sRTF.Substring(iIni, i - iIni)
                    iIni = i
                    If i < sRTF.Length AndAlso sRTF.Chars(i) = "-"c Then i += 1
                    Do While i < sRTF.Length AndAlso Char.IsDigit(sRTF.Chars(i))
                        i += 1
                    Loop
                    Dim sParam As String = sRTF.Substring(iIni, i - iIni)
                    If i < sRTF.Length AndAlso sRTF.Chars(i) = " "c Then i += 1
                    Dim bLiga As Boolean = (sParam <> "0")
                    Select Case sPalavra
                        Case "fonttbl", "colortbl", "stylesheet", "info", "pict", "object", "header", "footer"
                            estado(3) = True
                        Case "par", "line"
                            If Not estado(3) Then sb.Append("<br>" & vbCrLf)
                        Case "tab"
                            If Not estado(3) Then sb.Append("&nbsp;&nbsp;&nbsp;&nbsp;")
                        Case "b", "i", "ul"
                            Dim iAtr As Integer = If(sPalavra = "b", 0, If(sPalavra = "i", 1, 2))
                            If Not estado(3) AndAlso estado(iAtr) <> bLiga Then
                                sb.Append(If(bLiga, "<", "</") & If(iAtr = 0, "b", If(iAtr = 1, "i", "u")) & ">")
                            End If
                            estado(iAtr) = bLiga
                        Case "ulnone"
                            If Not estado(3) AndAlso estado(2) Then sb.Append("</u>")
                            estado(2) = False
                        Case "plain"
                            Ajusta(sb, estado, New Boolean() {False, False, False, estado(3)})
                            estado(0) = False : estado(1) = False : estado(2) = False
                        Case "uc"
                            iBytesUnicode = CInt(Val(sParam))
                        Case "u"
                            Dim iCod As Integer = CInt(Val(sParam))
                            If iCod < 0 Then iCod += 65536
                            If Not estado(3) Then Texto(sb, ChrW(iCod).ToString)
                            iPular = iBytesUnicode
                    End Select
                End If
            ElseIf c = vbCr OrElse c = vbLf Then
                i += 1
            Else
                If iPular > 0 Then
                    iPular -= 1
                ElseIf Not estado(3) Then
                    Texto(sb, c.ToString)
                End If
                i += 1
            End If
        Loop

        Dim sHTML As String = sb.ToString
        Dim iOpcaoF As Integer = sOpcoes.IndexOf("F=", StringComparison.OrdinalIgnoreCase)
        If iOpcaoF >= 0 Then
            sHTML = "<font size=" & CInt(Val(sOpcoes.Substring(iOpcaoF + 2))) & ">" & sHTML & "</font>"
        End If
        If sOpcoes.IndexOf("+H", StringComparison.OrdinalIgnoreCase) >= 0 Then
            sHTML = "<html>" & vbCrLf & "<body>" & vbCrLf & sHTML & vbCrLf & "</body>" & vbCrLf & "</html>"
        End If
        Return sHTML
    End Function

    Private Sub Texto(ByVal sb As System.Text.StringBuilder, ByVal s As String)
        sb.Append(System.Net.WebUtility.HtmlEncode(s))
    End Sub

    ''' <summary>
    ''' Closes the tags that are on in estado but off in novo, and opens the ones off in estado
    ''' but on in novo (end of a group or \plain). Skipped groups write nothing.
    ''' </summary>
    Private Sub Ajusta(ByVal sb As System.Text.StringBuilder, ByVal estado As Boolean(), ByVal novo As Boolean())
        If estado(3) OrElse novo(3) Then Exit Sub
        Dim asTag As String() = {"b", "i", "u"}
        For iAtr As Integer = 2 To 0 Step -1
            If estado(iAtr) AndAlso Not novo(iAtr) Then sb.Append("</" & asTag(iAtr) & ">")
        Next
        For iAtr As Integer = 0 To 2
            If novo(iAtr) AndAlso Not estado(iAtr) Then sb.Append("<" & asTag(iAtr) & ">")
        Next
    End Sub

End Class
End Namespace
