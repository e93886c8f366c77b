' Stand-in for the COM class "VBScript.RegExp" (VBScript regular expressions), created late-bound
' with CreateObject("VBScript.RegExp") in MIVOVIA FrmLiberacaoSelecionaPlacas.validaPlaca.
' Only the members called there (Pattern, Global, Test); the matching is done by
' System.Text.RegularExpressions.
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace VBScript

    <ComVisible(True), ProgId("VBScript.RegExp")>
    Public Class RegExp

        Public Property Pattern As String = ""

        ''' <summary>Whether Execute/Replace work on every match; Test answers the same either way.</summary>
        Public Property [Global] As Boolean

        ''' <summary>True when the pattern matches somewhere in the text.</summary>
        Public Function Test(ByVal sourceString As String) As Boolean
            Return Regex.IsMatch(sourceString, Pattern, RegexOptions.ECMAScript)
        End Function

    End Class

End Namespace
