Imports SELTETOR

''' <summary>
''' Saves the accreditation certificate of the chosen dealer to a file the user picks
''' (EmitirCertificado.EmitirCertificadoCredenciado).
''' </summary>
Public Class FrmCertificadoCredenciamento

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            ' If loading the dealer list fails, TrataErro reports it and the form still opens,
            ' with an empty combo that the OK check below will reject.
            CCdvGen.montaComboCredenciado(cbCredenciado, True, tpSituacao.NaoDefinido)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            prValidacao.Clear()

            ' A blank dealer stops here, before the save dialog opens, with the error shown beside
            ' the combo.
            If String.IsNullOrEmpty(cbCredenciado.Text.Trim) Then
                prValidacao.SetError(cbCredenciado, "Obrigatório informar o Credenciado.")
                Exit Sub
            End If

            Dim sfd As New SaveFileDialog()
            sfd.Filter = "PDF|*.pdf"
            ' For a dealer shown as "123" the suggested name is "certificado_123", and DefaultExt
            ' supplies ".pdf" when the user types no extension.
            sfd.FileName = "certificado_" + cbCredenciado.Text.Trim
            sfd.DefaultExt = ".pdf"
            If sfd.ShowDialog() = DialogResult.OK Then
                ' The selected Value, not the displayed text, identifies the dealer. A False
                ' result only shows a notice, and cancelling the save dialog does nothing.
                If EmitirCertificado.EmitirCertificadoCredenciado(cbCredenciado.Value, sfd.FileName) Then
                    CCdvGen.Aviso("Certificado emitido com sucesso.", Me.Text, MsgBoxStyle.OkOnly)
                Else
                    CCdvGen.Aviso("Não foi possível emitir o certificado do credenciado selecionado.", Me.Text, MsgBoxStyle.OkOnly)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
