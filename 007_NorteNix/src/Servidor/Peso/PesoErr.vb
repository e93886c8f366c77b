Namespace Servidor.Peso
    Public Class PesoErr
        Public classe As String
        Public metodo As String
        Public msg As String
        Public errUser As Boolean 'True se o erro foi do usuário, devido a permissões ou dados invalidos

        ''' <summary>
        ''' msg needs at least two characters and a first word of two or more. Example: "#ERRO#
        ''' falha #ERRO# x" gives "# falha #".
        ''' </summary>
        Public Function msgResumida() As String
            Dim colecao() As String = msg.Split(CChar(" "))
            Dim resumo As String = msg.Substring(0, 2)
            Dim center As String = colecao(0).Substring(1)
            Dim i As Short

            For i = 2 To msg.Length - 1
                If i + center.Length < msg.Length - 1 Then
                    'Verifica se chegou na local ao qual esta o centro
                    If msg.Substring(i, center.Length) = center Then
                        Exit For
                    End If
                End If

                resumo &= msg.Substring(i, 1)
            Next
            resumo = resumo.Replace(center, "")
            Return resumo
        End Function
    End Class
End Namespace
