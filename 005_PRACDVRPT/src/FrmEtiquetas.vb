''' <summary>
''' Asks how the stock labels go out: printed (sheet "A" from a starting label, or continuous form
''' "C") or written to an XML or CSV file. The constructor shows it modally; on OK the ByRef
''' arguments receive the choice, on Cancel they keep the caller's values (0 and empty strings,
''' with which GerarEtiquetaIdentificacao does nothing).
''' </summary>
Public Class FrmEtiquetas

    Private mLocalArquivo As String
    Private mExtensaoArquivo As String

    Public Sub New(ByRef iEtiquetaInicial As Integer, ByRef sFormatoEtiqueta As String, ByRef sLocalArquivo As String, ByRef sExtensaoArquivo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        If Me.ShowDialog() = DialogResult.OK Then
            If rbImprimir.Checked Then
                iEtiquetaInicial = CInt(txtEtiquetaInicial.Text)
                sFormatoEtiqueta = IIf(rbFolha.Checked, "A", "C")
            Else
                sLocalArquivo = mLocalArquivo
                sExtensaoArquivo = mExtensaoArquivo
            End If
        End If

    End Sub

    ''' <summary>
    ''' The starting label only applies to a sheet; continuous form always starts at the first.
    ''' </summary>
    Private Sub Opcao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbImprimir.CheckedChanged, rbFolha.CheckedChanged
        pnlFormato.Enabled = rbImprimir.Checked
        If Not rbFolha.Checked Then txtEtiquetaInicial.Text = "1"
        txtEtiquetaInicial.Enabled = rbImprimir.Checked And rbFolha.Checked
    End Sub

    Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda1.OKClick
        Try
            prValidacao.Clear()

            If rbImprimir.Checked Then
                If Val(txtEtiquetaInicial.Text) < 1 Then
                    prValidacao.SetError(txtEtiquetaInicial, "Informe a etiqueta inicial.")
                    Exit Sub
                End If
            Else
                Dim sfd As New SaveFileDialog()
                sfd.Filter = "XML|*.xml|CSV|*.csv"
                sfd.FileName = "etiquetas_" + DateTime.Now.ToString("ddMMyyyy_HHmmss")
                If sfd.ShowDialog() <> DialogResult.OK Then Exit Sub
                mLocalArquivo = sfd.FileName
                mExtensaoArquivo = IIf(sfd.FilterIndex = 1, "XML", "CSV")
            End If

            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
