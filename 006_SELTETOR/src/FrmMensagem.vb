Imports System.Text

Public Class FrmMensagem
    Public Sub New(ByVal aviso As AvisoED)
        InitializeComponent()

        Dim linhas As New StringBuilder
        linhas.AppendLine()
        linhas.Append(aviso.Data.ToString)
        linhas.AppendLine()
        linhas.AppendLine()
        ' Takes 48 characters starting at index 1, skipping the first; Mensagem needs at least 49
        ' characters or this throws.
        linhas.Append(aviso.Mensagem.Substring(1, 48))
        linhas.AppendLine()
        linhas.AppendLine()
        linhas.Append("Reserva pendente de confirmação! Contate seu fornecedor.")
        linhas.AppendLine()
        rtbMensagem.Text = linhas.ToString
        Me.Text = "Data da Mensagem [" & aviso.Data.ToString & "]"
    End Sub

End Class
