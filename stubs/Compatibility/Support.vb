' Stand-in for the VB6 helper functions of Microsoft.VisualBasic.Compatibility (module
' Microsoft.VisualBasic.Compatibility.VB6.Support), which Mono has no runtime copy of.
' Only the functions that NorteNix calls; written from its callers.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' VB6 helpers. A Module, so callers reach its members as VB6.Format, VB6.TwipsToPixelsY, ...
    ''' as well as VB6.Support.SetDefault.
    ''' </summary>
    Public Module Support

        ''' <summary>VB6 Format: a numeric string is formatted as a number, any other string is
        ''' returned as it is; "@"/"&amp;" are character placeholders filled from the right (from
        ''' the left after "!").</summary>
        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            If Expression Is Nothing OrElse IsDBNull(Expression) Then Return ""
            If Style Is Nothing OrElse Style = "" Then Return CStr(Expression)
            If Style.IndexOfAny("@&".ToCharArray()) >= 0 Then Return FormatString(CStr(Expression), Style)
            If TypeOf Expression Is String Then
                ' A string that is no number is given back as it is.
                If Not IsNumeric(Expression) Then Return CStr(Expression)
                Expression = CDec(Expression)
            End If
            Return Strings.Format(Expression, Style)
        End Function

        Private Function FormatString(ByVal Text As String, ByVal Style As String) As String
            Dim fromLeft As Boolean = Style.Contains("!")
            If Style.Contains(">") Then Text = Text.ToUpper() Else If Style.Contains("<") Then Text = Text.ToLower()
            Dim mask As String = Style.Replace("!", "").Replace("<", "").Replace(">", "")
            Dim slots As Integer = mask.Length - mask.Replace("@", "").Replace("&", "").Length
            ' Characters that do not fit the placeholders go before (right fill) or after (left fill).
            Dim extra As String = ""
            If Text.Length > slots Then
                If fromLeft Then
                    extra = Text.Substring(slots) : Text = Text.Substring(0, slots)
                Else
                    extra = Text.Substring(0, Text.Length - slots) : Text = Text.Substring(Text.Length - slots)
                End If
            End If
            ' Empty placeholders: "@" shows a space, "&" nothing.
            Dim empty As Integer = slots - Text.Length
            Dim sb As New System.Text.StringBuilder()
            Dim slot As Integer = 0, pos As Integer = 0
            For Each c As Char In mask
                If c = "@"c OrElse c = "&"c Then
                    Dim filled As Boolean = If(fromLeft, slot < Text.Length, slot >= empty)
                    If filled Then
                        sb.Append(Text(pos)) : pos += 1
                    ElseIf c = "@"c Then
                        sb.Append(" "c)
                    End If
                    slot += 1
                Else
                    sb.Append(c)
                End If
            Next
            If fromLeft Then Return sb.ToString() & extra
            Return extra & sb.ToString()
        End Function

        ''' <summary>Text of item Index of a ComboBox/ListBox, or of a control with an Items list.</summary>
        Public Function GetItemString(ByVal LB As Control, ByVal Index As Integer) As String
            If TypeOf LB Is ComboBox Then Return DirectCast(LB, ComboBox).GetItemText(DirectCast(LB, ComboBox).Items(Index))
            If TypeOf LB Is ListBox Then Return DirectCast(LB, ListBox).GetItemText(DirectCast(LB, ListBox).Items(Index))
            Return Convert.ToString(CObj(LB).Items(Index))
        End Function

        ''' <summary>VB6 Default property: makes the button its form's AcceptButton, or drops it.</summary>
        Public Sub SetDefault(ByVal btn As Button, ByVal Value As Boolean)
            Dim frm As Form = btn.FindForm()
            If frm Is Nothing Then Return
            If Value Then
                frm.AcceptButton = btn
            ElseIf frm.AcceptButton Is btn Then
                frm.AcceptButton = Nothing
            End If
        End Sub

        Public Function TwipsToPixelsX(ByVal Twips As Double) As Double
            Return Twips * Dpi().Width / 1440
        End Function

        Public Function TwipsToPixelsY(ByVal Twips As Double) As Double
            Return Twips * Dpi().Height / 1440
        End Function

        Public Function PixelsToTwipsY(ByVal Pixels As Double) As Double
            Return Pixels * 1440 / Dpi().Height
        End Function

        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal NewSize As Single) As Font
            Return New Font(CurrentFont.FontFamily, NewSize, CurrentFont.Style, CurrentFont.Unit, CurrentFont.GdiCharSet, CurrentFont.GdiVerticalFont)
        End Function

        Private mDpi As SizeF

        ' Screen resolution in pixels per inch (1440 twips).
        Private Function Dpi() As SizeF
            If mDpi.IsEmpty Then
                Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
                    mDpi = New SizeF(g.DpiX, g.DpiY)
                End Using
            End If
            Return mDpi
        End Function

    End Module

End Namespace
