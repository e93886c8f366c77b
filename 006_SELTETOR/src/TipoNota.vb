''' <summary>
''' Strips spaces from a key and requires exactly 44 characters, then reads the two characters at
''' zero-based index 20: "65" returns NFCe, "55" returns NFe, and anything else throws.
''' </summary>
Public Class TipoNota

    Public Shared Function ObterTipoNota(chave As String) As TipoNotaEnum

        chave = chave.Replace(" ", "")
        If chave.Length = 44 Then
            Select Case chave.Substring(20, 2)
                Case "65"
                    Return TipoNotaEnum.NFCe
                Case "55"
                    Return TipoNotaEnum.NFe
            End Select
        End If
        Throw New Exception("Chave inválida ou não suportada.")
    End Function

End Class
