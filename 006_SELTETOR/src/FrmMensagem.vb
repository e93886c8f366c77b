Imports System.Text

Public Class FrmMensagem
    Public Sub New(ByVal aviso As AvisoED)
        InitializeComponent()

        Dim linhas As New StringBuilder
        linhas.AppendLine()
        linhas.Append(aviso.Data.ToString)
        linhas.AppendLine()
        linhas.AppendLine()
        ' Skips the leading "[" and takes up to 48 characters: "NFe:" and the 44-digit key of a
        ' reservation notice.
        linhas.Append(aviso.Mensagem.Substring(1, Math.Min(48, aviso.Mensagem.Length - 1)))
        linhas.AppendLine()
        linhas.AppendLine()
        linhas.Append("Reserva pendente de confirmação! Contate seu fornecedor.")
        linhas.AppendLine()
        rtbMensagem.Text = linhas.ToString
        Me.Text = "Data da Mensagem [" & aviso.Data.ToString & "]"
    End Sub

End Class
